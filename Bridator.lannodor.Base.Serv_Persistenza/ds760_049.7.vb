Partial Public Class ds760_049
    Inherits Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_049Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Values are 64-bit whole numbers (Long), so nothing here rounds or scales them. Each
        ''' property passes both the column object and bridator ColumnName, so renaming or retyping a
        ''' column in the table must be matched in every accessor that uses it.
        ''' </summary>
        Public Property IS97Totalec2() As Long
            Get
                ' Me(column) returns the cell as an Object, which is DBNull.Value for an empty
                ' cell. Converting that to a Long is left to GetFieldlong, so this getter does no
                ' null or range handling of bridator own.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2Column), Me.dt760_049.IS97Totalec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value is read first and handed to SetField along with the new
                ' value and the column name, so SetField sees the old and new values together.
                ' Assigning straight through Me(column) = value would skip SetField entirely.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2Column), value, Me.dt760_049.IS97Totalec2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading on a parameter lets callers write IS97Totalec2(True) while plain
        ''' IS97Totalec2 still resolves to the read-write property. This form has no setter, so
        ''' writes always go through the parameterless one.
        ''' </summary>
        Public ReadOnly Property IS97Totalec2(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed through unchanged, and bridator effect on the result is decided
                ' in GetFieldlong. IS97Totalec2(False) returns exactly what the parameterless
                ' getter returns, because that getter hard-codes False.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2Column), Me.dt760_049.IS97Totalec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The sub-totals repeat the total's pattern, each with bridator own column. When adding or
        ''' editing one, every reference in the getter, the setter and the flag overload must name
        ''' the same column. A mismatch would make one accessor read one field while another writes
        ''' a different one.
        ''' </summary>
        Public Property IS97Totalec2_01() As Long
            Get
                ' Both the cell and the name sent to GetFieldlong come from the one
                ' IS97Totalec2_01Column reference. Within this call they cannot point at different
                ' columns; only a change to that column member itself moves both.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_01Column), Me.dt760_049.IS97Totalec2_01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Because value is typed Long, assigning Nothing to this property passes 0. An
                ' empty cell therefore can't be produced through this setter; a caller who wants
                ' DBNull must write the cell some other way.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_01Column), value, Me.dt760_049.IS97Totalec2_01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no Set, so a line such as row.IS97Totalec2_01(True) = 5 is rejected at
        ''' compile time. The flag only shapes the value that is read back.
        ''' </summary>
        Public ReadOnly Property IS97Totalec2_01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_01Column), Me.dt760_049.IS97Totalec2_01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffix is zero-padded to two digits, so _01 to _18 sort in numeric order when
        ''' members or columns are listed by name. Following that width, a nineteenth sub-total
        ''' would be _19.
        ''' </summary>
        Public Property IS97Totalec2_02() As Long
            Get
                ' Worked case: if this cell holds 250, IS97Totalec2_02 and IS97Totalec2_02(False)
                ' make the identical GetFieldlong call and so return the same Long. Only passing
                ' True can give a different result.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_02Column), Me.dt760_049.IS97Totalec2_02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A compound assignment such as row.IS97Totalec2_02 += 5 first runs the getter
                ' above with False and adds in Long arithmetic. It then runs this setter, so with
                ' 250 stored, SetField receives 250 as the old cell value and 255 as the new one.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_02Column), value, Me.dt760_049.IS97Totalec2_02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload only when an argument is supplied. IS97Totalec2_02 written
        ''' without parentheses, or with empty ones, binds to the read-write property instead.
        ''' </summary>
        Public ReadOnly Property IS97Totalec2_02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_02Column), Me.dt760_049.IS97Totalec2_02Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No other column is named in this property. Writing a sub-total here does nothing in
        ''' these accessors to IS97Totalec2 or any sibling, so nothing written in them keeps the
        ''' total in step with its parts.
        ''' </summary>
        Public Property IS97Totalec2_03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_03Column), Me.dt760_049.IS97Totalec2_03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' For a row whose cell is still empty, the first argument here is DBNull.Value
                ' rather than 0. SetField therefore gets a different old value than it would for a
                ' cell that explicitly holds zero.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_03Column), value, Me.dt760_049.IS97Totalec2_03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is passed ByVal, so nothing GetFieldlong does to its parameter can change
        ''' the caller's variable.
        ''' </summary>
        Public ReadOnly Property IS97Totalec2_03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_03Column), Me.dt760_049.IS97Totalec2_03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each sub-total is a pair of members sharing one name: this read-write form and the flag
        ''' form below. Renaming IS97Totalec2_04 means renaming both, or callers using the other
        ''' form stop compiling against the new name.
        ''' </summary>
        Public Property IS97Totalec2_04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_04Column), Me.dt760_049.IS97Totalec2_04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' With Visual Basic's default integer overflow checks, an expression like
                ' Long.MaxValue + 1 throws OverflowException while the caller computes it. That
                ' happens before this setter is reached, so SetField is never called.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_04Column), value, Me.dt760_049.IS97Totalec2_04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_04Column), Me.dt760_049.IS97Totalec2_04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing is cached in these properties. Each get reads the row's current cell again, so a
        ''' value written by SetField or by any other write to the row shows up on the next read.
        ''' </summary>
        Public Property IS97Totalec2_05() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_05Column), Me.dt760_049.IS97Totalec2_05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The arguments go old cell value first, new value second, column name third. If
                ' the first two were swapped while editing, SetField would get the new value in
                ' the old value's place.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_05Column), value, Me.dt760_049.IS97Totalec2_05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form earns its place when the flag is only known at run time. With a constant False
        ''' it adds nothing over the parameterless getter.
        ''' </summary>
        Public ReadOnly Property IS97Totalec2_05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_05Column), Me.dt760_049.IS97Totalec2_05Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sub-totals _06 onward copy the _01 template, and only the two-digit suffix changes
        ''' between blocks. The suffix appears five times in each read-write property and three
        ''' times in each flag overload, so searching for it finds every spot to edit.
        ''' </summary>
        Public Property IS97Totalec2_06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_06Column), Me.dt760_049.IS97Totalec2_06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Nothing here compares value with the current cell, so SetField is called even
                ' when they are equal. Whether an unchanged value is treated differently is up to
                ' SetField.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_06Column), value, Me.dt760_049.IS97Totalec2_06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_06Column), Me.dt760_049.IS97Totalec2_06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A negative sub-total, say -40, is a valid Long and passes through this getter without
        ''' any sign check. Any treatment of negatives is decided by GetFieldlong's flag, which is
        ''' False here.
        ''' </summary>
        Public Property IS97Totalec2_07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_07Column), Me.dt760_049.IS97Totalec2_07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Since this is a property setter, an assignment inside a With block, such as
                ' .IS97Totalec2_07 = 0, still routes through SetField. It is not a direct cell
                ' write.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_07Column), value, Me.dt760_049.IS97Totalec2_07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_07(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here rather than to the parameterless form is the only way a caller
                ' selects the flagged read for this column.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_07Column), Me.dt760_049.IS97Totalec2_07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS97Totalec2_08() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_08Column), Me.dt760_049.IS97Totalec2_08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_08Column), value, Me.dt760_049.IS97Totalec2_08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_08(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_08Column), Me.dt760_049.IS97Totalec2_08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS97Totalec2_09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_09Column), Me.dt760_049.IS97Totalec2_09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_09Column), value, Me.dt760_049.IS97Totalec2_09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_09Column), Me.dt760_049.IS97Totalec2_09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' _10 is the first suffix with no leading zero. Its column member, IS97Totalec2_10Column,
        ''' follows the same Column-appended naming as the single-digit ones.
        ''' </summary>
        Public Property IS97Totalec2_10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_10Column), Me.dt760_049.IS97Totalec2_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_10Column), value, Me.dt760_049.IS97Totalec2_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_10Column), Me.dt760_049.IS97Totalec2_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes here touch only IS97Totalec2_11Column. Editing this block cannot affect
        ''' _10 or _12 unless a column reference is mistyped to theirs.
        ''' </summary>
        Public Property IS97Totalec2_11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_11Column), Me.dt760_049.IS97Totalec2_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_11Column), value, Me.dt760_049.IS97Totalec2_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_11Column), Me.dt760_049.IS97Totalec2_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS97Totalec2_12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_12Column), Me.dt760_049.IS97Totalec2_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_12Column), value, Me.dt760_049.IS97Totalec2_12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every flag overload here, calling IS97Totalec2_12(False) is interchangeable with
        ''' the parameterless getter for this column.
        ''' </summary>
        Public ReadOnly Property IS97Totalec2_12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_12Column), Me.dt760_049.IS97Totalec2_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS97Totalec2_13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_13Column), Me.dt760_049.IS97Totalec2_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_13Column), value, Me.dt760_049.IS97Totalec2_13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_13Column), Me.dt760_049.IS97Totalec2_13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS97Totalec2_14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_14Column), Me.dt760_049.IS97Totalec2_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_14Column), value, Me.dt760_049.IS97Totalec2_14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_14Column), Me.dt760_049.IS97Totalec2_14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A copy-paste slip that left _14 in any reference inside this block would read or write
        ''' the wrong column. Every occurrence must carry _15.
        ''' </summary>
        Public Property IS97Totalec2_15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_15Column), Me.dt760_049.IS97Totalec2_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_15Column), value, Me.dt760_049.IS97Totalec2_15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_15Column), Me.dt760_049.IS97Totalec2_15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IS97Totalec2_16() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_16Column), Me.dt760_049.IS97Totalec2_16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_16Column), value, Me.dt760_049.IS97Totalec2_16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_16Column), Me.dt760_049.IS97Totalec2_16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter each evaluate the column reference twice, once for the cell and
        ''' once for its ColumnName. Both must be edited together.
        ''' </summary>
        Public Property IS97Totalec2_17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_17Column), Me.dt760_049.IS97Totalec2_17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_17Column), value, Me.dt760_049.IS97Totalec2_17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IS97Totalec2_17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_17Column), Me.dt760_049.IS97Totalec2_17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IS97Totalec2_18 is the last sub-total declared here. It reads and writes
        ''' IS97Totalec2_18Column through the same GetFieldlong and SetField calls as the others.
        ''' </summary>
        Public Property IS97Totalec2_18() As Long
            Get
                ' The hard-coded False matches every other parameterless getter in this class, so
                ' reading _18 behaves like reading any sibling.
                Return Me.GetFieldlong(Me(Me.dt760_049.IS97Totalec2_18Column), Me.dt760_049.IS97Totalec2_18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning 0 here stores 0 through SetField. It does not clear the cell to
                ' DBNull, because the Long value can never be empty.
                Me.SetField(Me(Me.dt760_049.IS97Totalec2_18Column), value, Me.dt760_049.IS97Totalec2_18Column.ColumnName)
            End Set
        End Property

    End Class

End Class
