' Extends the typed dataset ds760_355 with typed accessors on its nested row class _760_355Row,
' built on the framework's DataSetBase and DataRowBase. The properties come in numbered pairs: a
' String code and a Long value. All reads hand the raw cell Me(column) and the column's name to
' GetFieldString or GetFieldlong. All writes hand the current cell, the new value and the name to
' SetField. Each Long column also has a read-only overload whose Boolean goes to GetFieldlong
' unchanged, and every column is looked up through dt760_355 when the accessor runs.
Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String half of pair 18. It is linked to F55_VarDimVal18 only by its name, so writing one
        ''' column never changes the other, and the code does not check that the two agree.
        ''' </summary>
        Public Property F55_VarDimCod18() As String
            Get
                ' The raw cell is passed on without any change, so how an empty, Nothing or DBNull
                ' cell becomes a string is decided inside GetFieldString and nowhere in this
                ' property.
                Return GetFieldString(Me(dt760_355.F55_VarDimCod18Column), dt760_355.F55_VarDimCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell value is read first and passed in beside the new one. The
                ' property itself does no check or trimming, so a Nothing or over-long string
                ' reaches SetField exactly as given.
                SetField(Me(dt760_355.F55_VarDimCod18Column), value, dt760_355.F55_VarDimCod18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Get and Set pair for the Long column sits on this parameterless form, which is the
        ''' only one any assignment can reach.
        ''' </summary>
        Public Property F55_VarDimVal18() As Long
            Get
                ' The False here fixes the sign option for every caller that uses the property
                ' without an argument. Changing it changes all of those reads at once, while the
                ' flagged overload keeps following bridator argument.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal18Column), dt760_355.F55_VarDimVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField takes no sign flag, so a value stored here is read back through a flag
                ' chosen by the reader. For example, after assigning -5, reading F55_VarDimVal18
                ' and F55_VarDimVal18(True) call GetFieldlong with False and True, so whether the
                ' two agree depends only on GetFieldlong.
                SetField(Me(dt760_355.F55_VarDimVal18Column), value, dt760_355.F55_VarDimVal18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload shares bridator name with the writable F55_VarDimVal18 and differs
        ''' only by the flag. Assignments therefore always resolve to the parameterless form. That
        ''' form's getter is this same call with bolNegative fixed to False, so F55_VarDimVal18 and
        ''' F55_VarDimVal18(False) return the same value.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal18(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded as it stands and the property adds no logic of its own,
                ' so the whole meaning of the flag lives in GetFieldlong.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal18Column), dt760_355.F55_VarDimVal18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 19 repeats the pattern of pair 18, with the cell and the name both taken from
        ''' F55_VarDimCod19Column.
        ''' </summary>
        Public Property F55_VarDimCod19() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod19Column), dt760_355.F55_VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod19Column), value, dt760_355.F55_VarDimCod19Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal19() As Long
            Get
                ' The same fixed False is used as in pair 18. Change it in every Long getter of
                ' this class together, or plain reads of different columns will follow different
                ' sign options.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal19Column), dt760_355.F55_VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal19Column), value, dt760_355.F55_VarDimVal19Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Worked case: F55_VarDimVal19(True) calls GetFieldlong(cell, column name, True), while
        ''' F55_VarDimVal19 makes the same call with False; nothing else differs.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal19Column), dt760_355.F55_VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 20 uses the same column object for both the cell lookup and the name, so the name
        ''' given to the helper always matches the cell being read or written.
        ''' </summary>
        Public Property F55_VarDimCod20() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod20Column), dt760_355.F55_VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' When a block is copied to add a pair, the column must be changed in both places
                ' of every accessor. Otherwise SetField is given one column's cell with another
                ' column's name.
                SetField(Me(dt760_355.F55_VarDimCod20Column), value, dt760_355.F55_VarDimCod20Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal20() As Long
            Get
                ' Plain read with the fixed False flag, giving the same result as
                ' F55_VarDimVal20(False).
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal20Column), dt760_355.F55_VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal20Column), value, dt760_355.F55_VarDimVal20Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only, so F55_VarDimVal20(True) = x does not compile; writes must go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal20Column), dt760_355.F55_VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 21, same read and write route through GetFieldString and SetField.
        ''' </summary>
        Public Property F55_VarDimCod21() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod21Column), dt760_355.F55_VarDimCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod21Column), value, dt760_355.F55_VarDimCod21Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal21() As Long
            Get
                ' Fixed False again. Callers that need the other sign option must call the Boolean
                ' overload below.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal21Column), dt760_355.F55_VarDimVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal21Column), value, dt760_355.F55_VarDimVal21Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag on to GetFieldlong for the pair 21 value column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal21Column), dt760_355.F55_VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 22; the string column is read and written with no link to F55_VarDimVal22.
        ''' </summary>
        Public Property F55_VarDimCod22() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod22Column), dt760_355.F55_VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod22Column), value, dt760_355.F55_VarDimCod22Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal22() As Long
            Get
                ' The same fixed-False read as the other value getters.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal22Column), dt760_355.F55_VarDimVal22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal22Column), value, dt760_355.F55_VarDimVal22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean overload for pair 22; the cell and the name come from F55_VarDimVal22Column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal22Column), dt760_355.F55_VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every accessor names its column explicitly and never computes it from the number in the
        ''' property name, so the numbers need not be consecutive.
        ''' </summary>
        Public Property F55_VarDimCod24() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod24Column), dt760_355.F55_VarDimCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod24Column), value, dt760_355.F55_VarDimCod24Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal24() As Long
            Get
                ' Plain read of the pair 24 value column with the fixed False.
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal24Column), dt760_355.F55_VarDimVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal24Column), value, dt760_355.F55_VarDimVal24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal24Column), dt760_355.F55_VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 25, same pattern: raw cell and name to the helpers, no logic in the property.
        ''' </summary>
        Public Property F55_VarDimCod25() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod25Column), dt760_355.F55_VarDimCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod25Column), value, dt760_355.F55_VarDimCod25Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal25() As Long
            Get
                ' Plain read with False; the same as F55_VarDimVal25(False).
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal25Column), dt760_355.F55_VarDimVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal25Column), value, dt760_355.F55_VarDimVal25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal25Column), dt760_355.F55_VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 27; its setter passes the old cell, the new string and the name to SetField in that
        ''' order, as in every other setter here.
        ''' </summary>
        Public Property F55_VarDimCod27() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod27Column), dt760_355.F55_VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod27Column), value, dt760_355.F55_VarDimCod27Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal27() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal27Column), dt760_355.F55_VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal27Column), value, dt760_355.F55_VarDimVal27Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean overload for pair 27. Its result can differ from the plain getter only when
        ''' bolNegative is True.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal27Column), dt760_355.F55_VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 28, string column read through GetFieldString.
        ''' </summary>
        Public Property F55_VarDimCod28() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod28Column), dt760_355.F55_VarDimCod28Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod28Column), value, dt760_355.F55_VarDimCod28Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal28() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal28Column), dt760_355.F55_VarDimVal28Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Stores the Long as given. No sign or range handling happens in the property
                ' before SetField.
                SetField(Me(dt760_355.F55_VarDimVal28Column), value, dt760_355.F55_VarDimVal28Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F55_VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal28Column), dt760_355.F55_VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 29 follows the same read and write route.
        ''' </summary>
        Public Property F55_VarDimCod29() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod29Column), dt760_355.F55_VarDimCod29Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod29Column), value, dt760_355.F55_VarDimCod29Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal29() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal29Column), dt760_355.F55_VarDimVal29Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal29Column), value, dt760_355.F55_VarDimVal29Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged for the pair 29 value column.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal29Column), dt760_355.F55_VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 30, string accessor through GetFieldString and SetField.
        ''' </summary>
        Public Property F55_VarDimCod30() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod30Column), dt760_355.F55_VarDimCod30Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod30Column), value, dt760_355.F55_VarDimCod30Column.ColumnName)
            End Set
        End Property
        Public Property F55_VarDimVal30() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal30Column), dt760_355.F55_VarDimVal30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal30Column), value, dt760_355.F55_VarDimVal30Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Boolean overload for pair 30, using the same column for both the cell and the name.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F55_VarDimVal30Column), dt760_355.F55_VarDimVal30Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair 31 string accessor. Like the others, it resolves F55_VarDimCod31Column through
        ''' dt760_355 each time it runs.
        ''' </summary>
        Public Property F55_VarDimCod31() As String
            Get
                Return GetFieldString(Me(dt760_355.F55_VarDimCod31Column), dt760_355.F55_VarDimCod31Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is written as given; whatever SetField does with the old cell it
                ' receives happens there.
                SetField(Me(dt760_355.F55_VarDimCod31Column), value, dt760_355.F55_VarDimCod31Column.ColumnName)
            End Set
        End Property

    End Class
End Class
