' Gives typed Long access to the columns of one row of this data set. Each column gets a
' read/write property, and most columns also get a read-only overload that takes a Boolean flag.
' Every getter reads the cell through the row indexer, using the column object from dt760_032, and
' passes that value, the column name and a flag to the base method GetFieldlong. The plain getter
' always passes False, while the overload forwards its argument. Every setter passes the current
' cell content, the new value and the column name to the base method SetField, so conversion and
' storage rules are handled by the base row class, not here.
Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The cell and its column name both come from the same column object. No name string is
        ''' written here, so the name passed to the base methods always matches the column that was
        ''' indexed.
        ''' </summary>
        Public Property Q3BS_Comp As Long
            Get
                ' Passing False makes this getter identical to calling Q3BS_Comp(False). Whatever
                ' GetFieldlong does when the flag is set is therefore off for this form.
                Return Me.GetFieldlong(Me(dt760_032.Q3BS_CompColumn), dt760_032.Q3BS_CompColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The current cell content is read first and passed along with the new value, so
                ' SetField sees the old and new values together. The property does no range or
                ' null check of its own.
                Me.SetField(Me(dt760_032.Q3BS_CompColumn), value, dt760_032.Q3BS_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic allows this overload beside the parameterless property because the
        ''' parameter lists differ. Because it is ReadOnly, an assignment such as
        ''' row.Q3BS_Comp(True) = 5 is rejected at compile time, so writes always go through the
        ''' plain property.
        ''' </summary>
        Public ReadOnly Property Q3BS_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q3BS_CompColumn), dt760_032.Q3BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as Q3BS_Comp, bound to Q3BS_EccColumn. The getter and setter
        ''' must name the same column object, or a value written here would be read back from a
        ''' different cell.
        ''' </summary>
        Public Property Q3BS_Ecc As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q3BS_EccColumn), dt760_032.Q3BS_EccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' Because value is typed Long, an Integer argument such as 42 widens before the
                ' call. A Double or Decimal outside the Long range fails in the caller's
                ' conversion, before SetField is reached.
                Me.SetField(Me(dt760_032.Q3BS_EccColumn), value, dt760_032.Q3BS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3BS_Ecc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q3BS_EccColumn), dt760_032.Q3BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q3BS_CredTra As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q3BS_CredTraColumn), dt760_032.Q3BS_CredTraColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q3BS_CredTraColumn), value, dt760_032.Q3BS_CredTraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded unchanged. For the same row state, Q3BS_CredTra(False) and
        ''' Q3BS_CredTra give the same result, and only True can differ.
        ''' </summary>
        Public ReadOnly Property Q3BS_CredTra(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q3BS_CredTraColumn), dt760_032.Q3BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4AS_Deb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_DebColumn), dt760_032.Q4AS_DebColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4AS_DebColumn), value, dt760_032.Q4AS_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading through Me(column) requires the column to belong to this row's table. A column
        ''' from another table makes the DataRow indexer throw before GetFieldlong runs.
        ''' </summary>
        Public ReadOnly Property Q4AS_Deb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_DebColumn), dt760_032.Q4AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4AS_Rimb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_RimbColumn), dt760_032.Q4AS_RimbColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' On a deleted row, reading Me(column) to get the current value throws before
                ' SetField is called, so this setter cannot be used to write to a deleted row.
                Me.SetField(Me(dt760_032.Q4AS_RimbColumn), value, dt760_032.Q4AS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4AS_Rimb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_RimbColumn), dt760_032.Q4AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each access evaluates dt760_032.Q4AS_CompColumn twice, once for the indexer and once for
        ''' its name. Both expressions must refer to the same column for the name given to the base
        ''' method to describe the cell that was read.
        ''' </summary>
        Public Property Q4AS_Comp As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_CompColumn), dt760_032.Q4AS_CompColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4AS_CompColumn), value, dt760_032.Q4AS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4AS_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_CompColumn), dt760_032.Q4AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4AS_Ecc As Long
            Get
                ' As with the other plain getters, a read here behaves like Q4AS_Ecc(False), so
                ' code that switches between the two forms sees no difference for False.
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_EccColumn), dt760_032.Q4AS_EccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4AS_EccColumn), value, dt760_032.Q4AS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4AS_Ecc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_EccColumn), dt760_032.Q4AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4AS_CredTra As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_CredTraColumn), dt760_032.Q4AS_CredTraColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' Any rule on what may be stored in this column lives in SetField. Changing
                ' validation means changing the base class, not this accessor.
                Me.SetField(Me(dt760_032.Q4AS_CredTraColumn), value, dt760_032.Q4AS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4AS_CredTra(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4AS_CredTraColumn), dt760_032.Q4AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q4BS_ columns repeat the Q4AS_ set one for one (Deb, Rimb, Comp, Ecc, CredTra), each
        ''' with the same getter, setter and flagged overload.
        ''' </summary>
        Public Property Q4BS_Deb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_DebColumn), dt760_032.Q4BS_DebColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4BS_DebColumn), value, dt760_032.Q4BS_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4BS_Deb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_DebColumn), dt760_032.Q4BS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4BS_Rimb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_RimbColumn), dt760_032.Q4BS_RimbColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4BS_RimbColumn), value, dt760_032.Q4BS_RimbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being ReadOnly, this overload has no Set block, so the column has exactly one write
        ''' path, the plain property above.
        ''' </summary>
        Public ReadOnly Property Q4BS_Rimb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_RimbColumn), dt760_032.Q4BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4BS_Comp As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_CompColumn), dt760_032.Q4BS_CompColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4BS_CompColumn), value, dt760_032.Q4BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4BS_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_CompColumn), dt760_032.Q4BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4BS_Ecc As Long
            Get
                ' The False argument is fixed at the call site, so callers cannot change how this
                ' plain getter reads the cell.
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_EccColumn), dt760_032.Q4BS_EccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q4BS_EccColumn), value, dt760_032.Q4BS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4BS_Ecc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_EccColumn), dt760_032.Q4BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q4BS_CredTra As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_CredTraColumn), dt760_032.Q4BS_CredTraColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The Long type of value is the only type enforcement this setter adds. The stored
                ' representation depends on the column's DataType and on SetField.
                Me.SetField(Me(dt760_032.Q4BS_CredTraColumn), value, dt760_032.Q4BS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4BS_CredTra(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q4BS_CredTraColumn), dt760_032.Q4BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q5S_ group repeats the five columns again with identical delegation. Adding a column
        ''' means copying all three accessors and switching every column reference to the new column
        ''' object.
        ''' </summary>
        Public Property Q5S_Deb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_DebColumn), dt760_032.Q5S_DebColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q5S_DebColumn), value, dt760_032.Q5S_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q5S_Deb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_DebColumn), dt760_032.Q5S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q5S_Rimb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_RimbColumn), dt760_032.Q5S_RimbColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q5S_RimbColumn), value, dt760_032.Q5S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q5S_Rimb(bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the plain getter, so for Q5S_Rimb the True form is
                ' the only way to get the behaviour GetFieldlong ties to that flag.
                Return Me.GetFieldlong(Me(dt760_032.Q5S_RimbColumn), dt760_032.Q5S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q5S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_CompColumn), dt760_032.Q5S_CompColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q5S_CompColumn), value, dt760_032.Q5S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q5S_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_CompColumn), dt760_032.Q5S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q5S_Ecc As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_EccColumn), dt760_032.Q5S_EccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The indexer read happens first, so a failure there stops the call before
                ' SetField can record anything for Q5S_Ecc.
                Me.SetField(Me(dt760_032.Q5S_EccColumn), value, dt760_032.Q5S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q5S_Ecc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_EccColumn), dt760_032.Q5S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q5S_CredTra As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_CredTraColumn), dt760_032.Q5S_CredTraColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_032.Q5S_CredTraColumn), value, dt760_032.Q5S_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q5S_CredTra(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q5S_CredTraColumn), dt760_032.Q5S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q6AS_Deb has only the read/write form here. A call such as Q6AS_Deb(True) does not
        ''' compile against this class, so any flagged read of this column must use GetFieldlong
        ''' directly.
        ''' </summary>
        Public Property Q6AS_Deb As Long
            Get
                Return Me.GetFieldlong(Me(dt760_032.Q6AS_DebColumn), dt760_032.Q6AS_DebColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' As with every setter here, the assignment returns nothing to check. Failures
                ' only surface as exceptions from the indexer or SetField.
                Me.SetField(Me(dt760_032.Q6AS_DebColumn), value, dt760_032.Q6AS_DebColumn.ColumnName)
            End Set
        End Property

    End Class 'RIGA

End Class
