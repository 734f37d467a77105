' Extends the dataset class with a nested row type that gives Int64 access to a fixed set of
' columns, each found through the column objects on dt760_199. Every column has two accessors
' under one name. The read-write property reads through GetFieldlong with the flag False and
' writes through SetField. The read-only overload takes a Boolean and hands it to GetFieldlong
' unchanged. Each call passes the row's cell for the column together with that same column
' object's ColumnName. The two arguments therefore come from one source, and a renamed table
' column is picked up without editing any string here.
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Under the S43E prefix this row type exposes only c2, while the S43F group below has both
        ''' c1 and c2, so code that walks the prefixes in parallel must not expect an S43E_c1
        ''' member.
        ''' </summary>
        Public Property S43E_c2() As Int64
            Get
                ' The column and bridator ColumnName are passed together and must name the same column.
                ' Pointing one at a different column while leaving the other would make the read
                ' and the name disagree.
                Return GetFieldlong(Me(dt760_199.S43E_c2Column), dt760_199.S43E_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Value goes to SetField as it stands, with no sign or range check in this layer,
                ' so any Int64 the caller supplies is forwarded along with the column name taken
                ' from the same column object as the cell.
                SetField(Me(dt760_199.S43E_c2Column), Value, dt760_199.S43E_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares the name of the read-write property but has no setter, so an
        ''' assignment such as S43E_c2(True) = 5 will not compile; writes must use the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property S43E_c2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded untouched, and the parameterless getter is this same call
                ' with False, so S43E_c2 and S43E_c2(False) return the same value.
                Return GetFieldlong(Me(dt760_199.S43E_c2Column), dt760_199.S43E_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S43F_c1 and S43F_c2 each read and write their own column object, so setting one does not
        ''' change the other.
        ''' </summary>
        Public Property S43F_c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S43F_c1Column), dt760_199.S43F_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Only the cell for S43F_c1Column is written here, paired with that column's own
                ' name.
                SetField(Me(dt760_199.S43F_c1Column), Value, dt760_199.S43F_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S43F_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing True or False here only changes the third argument to GetFieldlong; the
                ' cell and column name are the same ones the read-write property uses.
                Return GetFieldlong(Me(dt760_199.S43F_c1Column), dt760_199.S43F_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S43F_c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S43F_c2Column), dt760_199.S43F_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' A write to S43F_c2 goes through the same SetField path as S43F_c1, with the
                ' column and its name swapped together.
                SetField(Me(dt760_199.S43F_c2Column), Value, dt760_199.S43F_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S43F_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S43F_c2Column), dt760_199.S43F_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S44PerdLimit group has four members, SIIQ, Ires, Magg and AddIres, each tied to a
        ''' separate column on dt760_199. The B and S45 groups below reuse these suffixes with the
        ''' differences noted at each group.
        ''' </summary>
        Public Property S44PerdLimit_SIIQ() As Int64
            Get
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_SIIQColumn), dt760_199.S44PerdLimit_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The setter stores through SetField with SIIQ's own column and name, so a
                ' copy-paste change that swaps only one of the two would write one column under
                ' another column's name.
                SetField(Me(dt760_199.S44PerdLimit_SIIQColumn), Value, dt760_199.S44PerdLimit_SIIQColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimit_SIIQ(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload for SIIQ passes bolNegative straight through. With False
                ' it gives the same result as the getter just above.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_SIIQColumn), dt760_199.S44PerdLimit_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S44PerdLimit_Ires() As Int64
            Get
                ' Ires reads its own cell and name with the flag fixed at False, the same pattern
                ' as SIIQ.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_IresColumn), dt760_199.S44PerdLimit_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing Ires touches only S44PerdLimit_IresColumn.
                SetField(Me(dt760_199.S44PerdLimit_IresColumn), Value, dt760_199.S44PerdLimit_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimit_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' With bolNegative set to False this read matches S44PerdLimit_Ires.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_IresColumn), dt760_199.S44PerdLimit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S44PerdLimit_Magg() As Int64
            Get
                ' Magg follows the same read pattern, using S44PerdLimit_MaggColumn for both the
                ' cell and the name.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_MaggColumn), dt760_199.S44PerdLimit_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Only the Magg column is assigned, and the value is not checked before SetField.
                SetField(Me(dt760_199.S44PerdLimit_MaggColumn), Value, dt760_199.S44PerdLimit_MaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimit_Magg(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag reaches GetFieldlong unchanged for the Magg column.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_MaggColumn), dt760_199.S44PerdLimit_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S44PerdLimit_AddIres() As Int64
            Get
                ' AddIres, with the trailing s, is the spelling in this group; the B group below
                ' differs, so these member names cannot be built from one shared pattern.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_AddIresColumn), dt760_199.S44PerdLimit_AddIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes go to S44PerdLimit_AddIresColumn, which is a separate column from the B
                ' group's AddIre column.
                SetField(Me(dt760_199.S44PerdLimit_AddIresColumn), Value, dt760_199.S44PerdLimit_AddIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimit_AddIres(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same forwarding of bolNegative as the other overloads, here for AddIres.
                Return GetFieldlong(Me(dt760_199.S44PerdLimit_AddIresColumn), dt760_199.S44PerdLimit_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S44PerdLimitB group has the same four suffixes as S44PerdLimit, but bridator last member
        ''' is spelled AddIre, not AddIres. Callers must use the name exactly as it stands.
        ''' </summary>
        Public Property S44PerdLimitB_SIIQ() As Int64
            Get
                ' The B variant of SIIQ reads S44PerdLimitB_SIIQColumn, not the unsuffixed group's
                ' column, so the two values are stored and read apart.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_SIIQColumn), dt760_199.S44PerdLimitB_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Setting this does not update S44PerdLimit_SIIQ; callers that want both set must
                ' assign each one.
                SetField(Me(dt760_199.S44PerdLimitB_SIIQColumn), Value, dt760_199.S44PerdLimitB_SIIQColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimitB_SIIQ(ByVal bolNegative As Boolean) As Int64
            Get
                ' Forwards bolNegative for the B group's SIIQ column.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_SIIQColumn), dt760_199.S44PerdLimitB_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S44PerdLimitB_Ires() As Int64
            Get
                ' Reads the B group's Ires column with the flag fixed at False.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_IresColumn), dt760_199.S44PerdLimitB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only S44PerdLimitB_IresColumn.
                SetField(Me(dt760_199.S44PerdLimitB_IresColumn), Value, dt760_199.S44PerdLimitB_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimitB_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' The read-only overload forwards the flag for the B group's Ires column.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_IresColumn), dt760_199.S44PerdLimitB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S44PerdLimitB_Magg() As Int64
            Get
                ' Reads the B group's Magg column with the flag fixed at False.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_MaggColumn), dt760_199.S44PerdLimitB_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only the B group's Magg column.
                SetField(Me(dt760_199.S44PerdLimitB_MaggColumn), Value, dt760_199.S44PerdLimitB_MaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimitB_Magg(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is passed through unchanged to GetFieldlong.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_MaggColumn), dt760_199.S44PerdLimitB_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both the property name and bridator column reference use the AddIre spelling. Renaming one
        ''' without the other breaks the link to the table column.
        ''' </summary>
        Public Property S44PerdLimitB_AddIre() As Int64
            Get
                ' Reads the column reached as S44PerdLimitB_AddIreColumn, with the flag fixed at
                ' False.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_AddIreColumn), dt760_199.S44PerdLimitB_AddIreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField gets the AddIre column and its own ColumnName, so the stored name
                ' follows whatever the table column is called.
                SetField(Me(dt760_199.S44PerdLimitB_AddIreColumn), Value, dt760_199.S44PerdLimitB_AddIreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44PerdLimitB_AddIre(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same read as the getter above, but the caller chooses the flag.
                Return GetFieldlong(Me(dt760_199.S44PerdLimitB_AddIreColumn), dt760_199.S44PerdLimitB_AddIreColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The S45PerdPiena group mirrors S44PerdLimit with the same four suffixes, each with bridator
        ''' own column.
        ''' </summary>
        Public Property S45PerdPiena_SIIQ() As Int64
            Get
                ' The S45PerdPiena group uses the full four-suffix pattern, including AddIres with
                ' the trailing s.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_SIIQColumn), dt760_199.S45PerdPiena_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only S45PerdPiena_SIIQColumn, independent of the S44 groups.
                SetField(Me(dt760_199.S45PerdPiena_SIIQColumn), Value, dt760_199.S45PerdPiena_SIIQColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPiena_SIIQ(ByVal bolNegative As Boolean) As Int64
            Get
                ' The caller's flag is forwarded for the S45PerdPiena SIIQ column.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_SIIQColumn), dt760_199.S45PerdPiena_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45PerdPiena_Ires() As Int64
            Get
                ' Reads the Ires column of this group with the flag fixed at False.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_IresColumn), dt760_199.S45PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only S45PerdPiena_IresColumn.
                SetField(Me(dt760_199.S45PerdPiena_IresColumn), Value, dt760_199.S45PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPiena_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag passes through unchanged, as in every other overload.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_IresColumn), dt760_199.S45PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45PerdPiena_Magg() As Int64
            Get
                ' Reads the Magg column for S45PerdPiena.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_MaggColumn), dt760_199.S45PerdPiena_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only the Magg column of S45PerdPiena.
                SetField(Me(dt760_199.S45PerdPiena_MaggColumn), Value, dt760_199.S45PerdPiena_MaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPiena_Magg(ByVal bolNegative As Boolean) As Int64
            Get
                ' Flag forwarded for the Magg column.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_MaggColumn), dt760_199.S45PerdPiena_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45PerdPiena_AddIres() As Int64
            Get
                ' AddIres here pairs with S44PerdLimit_AddIres in spelling, not with the B group's
                ' AddIre.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_AddIresColumn), dt760_199.S45PerdPiena_AddIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only S45PerdPiena_AddIresColumn.
                SetField(Me(dt760_199.S45PerdPiena_AddIresColumn), Value, dt760_199.S45PerdPiena_AddIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPiena_AddIres(ByVal bolNegative As Boolean) As Int64
            Get
                ' Caller's flag forwarded for the AddIres column.
                Return GetFieldlong(Me(dt760_199.S45PerdPiena_AddIresColumn), dt760_199.S45PerdPiena_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S45PerdPienaB group has only SIIQ, Ires and Magg, with no AddIres member. Code that
        ''' pairs it with S45PerdPiena must handle the fourth value on bridator own.
        ''' </summary>
        Public Property S45PerdPienaB_SIIQ() As Int64
            Get
                ' The first of three B members under S45. Its SIIQ column is separate from
                ' S45PerdPiena_SIIQ's column.
                Return GetFieldlong(Me(dt760_199.S45PerdPienaB_SIIQColumn), dt760_199.S45PerdPienaB_SIIQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writing here leaves S45PerdPiena_SIIQ unchanged.
                SetField(Me(dt760_199.S45PerdPienaB_SIIQColumn), Value, dt760_199.S45PerdPienaB_SIIQColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPienaB_SIIQ(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded unchanged for the B group's SIIQ column.
                Return GetFieldlong(Me(dt760_199.S45PerdPienaB_SIIQColumn), dt760_199.S45PerdPienaB_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45PerdPienaB_Ires() As Int64
            Get
                ' Reads the B group's Ires column with the flag fixed at False.
                Return GetFieldlong(Me(dt760_199.S45PerdPienaB_IresColumn), dt760_199.S45PerdPienaB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only S45PerdPienaB_IresColumn.
                SetField(Me(dt760_199.S45PerdPienaB_IresColumn), Value, dt760_199.S45PerdPienaB_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPienaB_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                ' Caller's flag forwarded for the Ires column.
                Return GetFieldlong(Me(dt760_199.S45PerdPienaB_IresColumn), dt760_199.S45PerdPienaB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45PerdPienaB_Magg() As Int64
            Get
                ' Magg is the last accessor defined in this row type.
                Return GetFieldlong(Me(dt760_199.S45PerdPienaB_MaggColumn), dt760_199.S45PerdPienaB_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only S45PerdPienaB_MaggColumn through SetField.
                SetField(Me(dt760_199.S45PerdPienaB_MaggColumn), Value, dt760_199.S45PerdPienaB_MaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45PerdPienaB_Magg(ByVal bolNegative As Boolean) As Int64
            Get
                ' The last overload uses the same forwarding as all the others, so adding a new
                ' column here means adding both a read-write property and a flag-taking read-only
                ' overload that share one column object.
                Return GetFieldlong(Me(dt760_199.S45PerdPienaB_MaggColumn), dt760_199.S45PerdPienaB_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class


End Class
