Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each field has a plain read/write property and an overload taking bolNegative, and VB
        ''' tells them apart by argument count. A new field needs both forms, bound to the same
        ''' column, with the plain getter passing False.
        ''' </summary>
        Public Property B7 As Long
            Get
                ' The getter does no conversion itself. It hands GetFieldlong the cell's raw value
                ' as an Object (DBNull.Value when the cell is empty), the column's name, and
                ' False, and returns whatever Long that helper produces. How an empty or
                ' non-numeric cell becomes a Long is therefore decided inside GetFieldlong, not
                ' here.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B7Column), Me.dtBIL_008.B7Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' With Option Strict Off, a Double or Decimal assigned here is converted
                ' implicitly to Long, rounding halves to even: 2.5 is stored as 2 and 3.5 as 4.
                Me.SetField(Me(Me.dtBIL_008.B7Column), value, Me.dtBIL_008.B7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This form differs from the plain getter only in passing bolNegative to GetFieldlong, so
        ''' B7 is the same call as B7(False). It is read-only: a sign choice applies to reads only,
        ''' and writes always go through the plain setter, which takes no flag.
        ''' </summary>
        Public ReadOnly Property B7(ByVal bolNegative As Boolean) As Long
            Get
                ' Both forms read the cell through the same DataRow indexer, so the indexer's own
                ' checks run before GetFieldlong is reached. On a deleted row either form raises
                ' DeletedRowInaccessibleException. A column object that does not belong to this
                ' row's table raises an ArgumentException.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B7Column), Me.dtBIL_008.B7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Var column sits beside bridator amount and uses the same helpers. The two are paired
        ''' only by name, and nothing here ties a variation's value to bridator amount.
        ''' </summary>
        Public Property B7Var As Long
            Get
                ' The indexer and the ColumnName argument both take the same column object,
                ' B7VarColumn, so the value and the name handed to the helper always describe one
                ' column. When copying this block for a new field, change both references
                ' together, or the getter will read one column while naming another.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B7VarColumn), Me.dtBIL_008.B7VarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The argument order differs from the getter's. SetField receives the cell's
                ' current value first, the incoming value second and the column name third, so the
                ' helper is given both the old and the new value.
                Me.SetField(Me(Me.dtBIL_008.B7VarColumn), value, Me.dtBIL_008.B7VarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers reach this form only by supplying an argument. row.B7Var(True) binds here and
        ''' row.B7Var binds to the read/write property above. An assignment such as row.B7Var(True)
        ''' = 5 does not compile, because this form has no setter.
        ''' </summary>
        Public ReadOnly Property B7Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B7VarColumn), Me.dtBIL_008.B7VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Fields come in a fixed template: a base label with its plain and flag forms, followed by
        ''' the label's Var column with the same two forms. Declaration order carries no meaning for
        ''' VB; it only keeps each pair easy to find.
        ''' </summary>
        Public Property B8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B8Column), Me.dtBIL_008.B8Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The property is typed Long, so the conversion happens before SetField runs.
                ' Assigning a Double such as 1E+20 raises OverflowException at that conversion,
                ' and SetField is never called for that assignment.
                Me.SetField(Me(Me.dtBIL_008.B8Column), value, Me.dtBIL_008.B8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B8Column), Me.dtBIL_008.B8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B8Var As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B8VarColumn), Me.dtBIL_008.B8VarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B8VarColumn), value, Me.dtBIL_008.B8VarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B8Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B8VarColumn), Me.dtBIL_008.B8VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B9a through B9e follow the same template with nothing shared between them except the
        ''' helpers. Each property reads and writes only its own column object, from B9aColumn
        ''' through B9eColumn.
        ''' </summary>
        Public Property B9a As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9aColumn), Me.dtBIL_008.B9aColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9aColumn), value, Me.dtBIL_008.B9aColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is a ByVal Boolean, and with Option Strict Off a caller may pass other types
        ''' that convert implicitly. Passing 0 gives False, any nonzero number such as 1 or -1 gives
        ''' True, and the String "True" converts to True.
        ''' </summary>
        Public ReadOnly Property B9a(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9aColumn), Me.dtBIL_008.B9aColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9aVar As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9aVarColumn), Me.dtBIL_008.B9aVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9aVarColumn), value, Me.dtBIL_008.B9aVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9aVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9aVarColumn), Me.dtBIL_008.B9aVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9b As Long
            Get
                ' The DataRow indexer returns the default version of the value. That is the
                ' proposed value while an edit begun with BeginEdit is open, and the current value
                ' otherwise. So reading B9b right after assigning it inside an open edit returns
                ' the newly assigned value.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9bColumn), Me.dtBIL_008.B9bColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9bColumn), value, Me.dtBIL_008.B9bColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9bColumn), Me.dtBIL_008.B9bColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9bVar As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9bVarColumn), Me.dtBIL_008.B9bVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9bVarColumn), value, Me.dtBIL_008.B9bVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9bVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9bVarColumn), Me.dtBIL_008.B9bVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9c As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9cColumn), Me.dtBIL_008.B9cColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9cColumn), value, Me.dtBIL_008.B9cColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9c(ByVal bolNegative As Boolean) As Long
            Get
                ' As in every flag form here, the flag is passed through unchanged as
                ' GetFieldlong's last argument. For any given cell, only that argument separates
                ' B9c(True) from B9c(False).
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9cColumn), Me.dtBIL_008.B9cColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9cVar As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9cVarColumn), Me.dtBIL_008.B9cVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9cVarColumn), value, Me.dtBIL_008.B9cVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9cVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9cVarColumn), Me.dtBIL_008.B9cVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9d As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9dColumn), Me.dtBIL_008.B9dColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9dColumn), value, Me.dtBIL_008.B9dColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9d(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9dColumn), Me.dtBIL_008.B9dColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9dVar As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9dVarColumn), Me.dtBIL_008.B9dVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9dVarColumn), value, Me.dtBIL_008.B9dVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9dVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9dVarColumn), Me.dtBIL_008.B9dVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9e As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9eColumn), Me.dtBIL_008.B9eColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' B9e is written like every other setter. Its value goes to the column only
                ' through SetField, never by assigning the DataRow indexer directly, so whatever
                ' that helper does on a write also happens here.
                Me.SetField(Me(Me.dtBIL_008.B9eColumn), value, Me.dtBIL_008.B9eColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9e(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9eColumn), Me.dtBIL_008.B9eColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B9eVar As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9eVarColumn), Me.dtBIL_008.B9eVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B9eVarColumn), value, Me.dtBIL_008.B9eVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B9eVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B9eVarColumn), Me.dtBIL_008.B9eVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B10a and B10b repeat the B9 template unchanged. A new label added after them needs four
        ''' members: plain B, flag B, plain Var and flag Var. Each must use its own pair of column
        ''' objects taken from dtBIL_008.
        ''' </summary>
        Public Property B10a As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10aColumn), Me.dtBIL_008.B10aColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B10aColumn), value, Me.dtBIL_008.B10aColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B10a(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10aColumn), Me.dtBIL_008.B10aColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B10aVar As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10aVarColumn), Me.dtBIL_008.B10aVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B10aVarColumn), value, Me.dtBIL_008.B10aVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B10aVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10aVarColumn), Me.dtBIL_008.B10aVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B10b As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10bColumn), Me.dtBIL_008.B10bColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dtBIL_008.B10bColumn), value, Me.dtBIL_008.B10bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Var counterpart below has no matching flag form. Of the fields here, B10b is
        ''' therefore the last whose Var column can be read with a sign choice only through its base
        ''' label's pattern, not its own.
        ''' </summary>
        Public ReadOnly Property B10b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10bColumn), Me.dtBIL_008.B10bColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' B10bVar is the only field here with no bolNegative overload, so it has no sign-flag read
        ''' like the other fields.
        ''' </summary>
        Public Property B10bVar As Long
            Get
                ' B10bVar has no parameterised overload, so a call written as row.B10bVar(True)
                ' fails to compile instead of binding to a flag form. Code that treats the fields
                ' uniformly, passing a flag to each, needs a separate path for this one.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10bVarColumn), Me.dtBIL_008.B10bVarColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' This setter keeps the same argument order as the others: current cell value,
                ' then incoming value, then column name. The missing flag overload affects reads
                ' only; writes to B10bVar behave like writes to any other field here.
                Me.SetField(Me(Me.dtBIL_008.B10bVarColumn), value, Me.dtBIL_008.B10bVarColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
