Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the sign-aware read form is declared here. Like every overload taking bolNegative,
        ''' it has no setter, so this column cannot be assigned through it.
        ''' </summary>
        Public ReadOnly Property S254c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Indexing the row by bridator DataColumn returns the stored object as it is,
                ' DBNull.Value for an empty cell. Turning that object into a Long is left entirely
                ' to GetFieldlong. A row that has been deleted throws on this index before
                ' GetFieldlong is reached.
                Return GetFieldlong(Me(dt760_005.S254c3Column), dt760_005.S254c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each field comes as a pair: this parameterless read-write property and a read-only
        ''' overload taking bolNegative. The pattern repeats unchanged for every field through
        ''' S470c3, so a new field needs both halves copied with all three column references renamed
        ''' together.
        ''' </summary>
        Public Property S254c4() As Long
            Get
                ' The plain getter always passes False. So S254c4() and S254c4(False) return the
                ' same value, and only callers that pass True get the other sign handling.
                Return GetFieldlong(Me(dt760_005.S254c4Column), dt760_005.S254c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter writes to the same column object both getters read from. The column
                ' name is passed alongside the value rather than looked up again. Any Long is
                ' accepted here, and the property itself applies no range check.
                SetField(Me(dt760_005.S254c4Column), Value, dt760_005.S254c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload only when a Boolean argument is supplied. An assignment such as
        ''' S254c4(True) = x does not compile, because this form has no setter.
        ''' </summary>
        Public ReadOnly Property S254c4(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the flag differs from the parameterless getter above. Both read the same
                ' column object, so a value written through S254c4 = x is exactly what
                ' S254c4(True) reads next, after whatever sign handling GetFieldlong applies to
                ' it.
                Return GetFieldlong(Me(dt760_005.S254c4Column), dt760_005.S254c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A call to S254c5 with no argument always resolves to this read-write form. Supplying any
        ''' Boolean selects the read-only overload below, since no other parameterized form of the
        ''' name exists in the row.
        ''' </summary>
        Public Property S254c5() As Long
            Get
                ' Changing this literal would change every argument-free read of S254c5 while
                ' leaving S254c5(False) as it is, and the two forms would stop agreeing.
                Return GetFieldlong(Me(dt760_005.S254c5Column), dt760_005.S254c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An assignment always goes through SetField, even when Value equals the stored
                ' value. Whether an unchanged value is skipped is decided there and not in this
                ' property.
                SetField(Me(dt760_005.S254c5Column), Value, dt760_005.S254c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S254c5(True) and S254c5(False) read one stored cell. Any rule about negative amounts
        ''' therefore lives in GetFieldlong, not in this row class.
        ''' </summary>
        Public ReadOnly Property S254c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S254c5Column), dt760_005.S254c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S255 is the longest run in the row, c1 through c6. Each of its six pairs must point all
        ''' three column references at its own column, because a pair copied from a neighbour still
        ''' compiles if one reference is left unchanged.
        ''' </summary>
        Public Property S255c1() As Long
            Get
                ' If the indexer named S255c1Column but the name came from S255c2Column, this
                ' would still compile. GetFieldlong would then receive the value of one column
                ' labelled with the name of another.
                Return GetFieldlong(Me(dt760_005.S255c1Column), dt760_005.S255c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing S255c1 changes only this cell. Neighbouring S255 columns are not
                ' touched, so any relation between them is up to the caller.
                SetField(Me(dt760_005.S255c1Column), Value, dt760_005.S255c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c1(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller that wants consistent sign handling across the whole S255 group has to
                ' pass the same flag to each of the six overloads. No accessor here applies one
                ' flag to several columns.
                Return GetFieldlong(Me(dt760_005.S255c1Column), dt760_005.S255c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c2() As Long
            Get
                ' Like the other S255 getters, this passes False. An argument-free read of any
                ' column in the group uses the same sign choice.
                Return GetFieldlong(Me(dt760_005.S255c2Column), dt760_005.S255c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S255c2Column), Value, dt760_005.S255c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c2Column), dt760_005.S255c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S255c3 follows the same pair shape. Renaming the column in the table means updating the
        ''' three references in the read-write form and the two in the overload.
        ''' </summary>
        Public Property S255c3() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c3Column), dt760_005.S255c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S255c3Column), Value, dt760_005.S255c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c3Column), dt760_005.S255c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c4() As Long
            Get
                ' The column object is taken from dt760_005 on each access, with nothing cached in
                ' the row, so a read sees the current cell.
                Return GetFieldlong(Me(dt760_005.S255c4Column), dt760_005.S255c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S255c4Column), Value, dt760_005.S255c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c4Column), dt760_005.S255c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S255c5() As Long
            Get
                ' Any Long written earlier comes back here through GetFieldlong with False. The
                ' row applies no limit, so the value range depends only on the column and on the
                ' helpers.
                Return GetFieldlong(Me(dt760_005.S255c5Column), dt760_005.S255c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S255c5Column), Value, dt760_005.S255c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c5Column), dt760_005.S255c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S255c6 closes the S255 run. It is the sixth column in that group, while S254 and S256
        ''' here have three and five accessor pairs.
        ''' </summary>
        Public Property S255c6() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c6Column), dt760_005.S255c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S255c6Column), Value, dt760_005.S255c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S255c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S255c6Column), dt760_005.S255c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S256 group runs c1 through c5 with the same pairs. Nothing ties these values to the
        ''' S255 columns above.
        ''' </summary>
        Public Property S256c1() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c1Column), dt760_005.S256c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is given the column name along with the cell, so a helper that reports
                ' errors can name the column without asking the DataColumn again.
                SetField(Me(dt760_005.S256c1Column), Value, dt760_005.S256c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c1Column), dt760_005.S256c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S256c2() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c2Column), dt760_005.S256c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S256c2Column), Value, dt760_005.S256c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c2Column), dt760_005.S256c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S256c3 reads and writes only bridator own cell. The c-suffix order is the declaration
        ''' order and has no effect on behaviour.
        ''' </summary>
        Public Property S256c3() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c3Column), dt760_005.S256c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S256c3Column), Value, dt760_005.S256c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c3Column), dt760_005.S256c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S256c4() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c4Column), dt760_005.S256c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S256c4Column), Value, dt760_005.S256c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c4Column), dt760_005.S256c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S256c5 is the last S256 pair. Its setter accepts any Long without a check, like every
        ''' other setter shown in this file.
        ''' </summary>
        Public Property S256c5() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c5Column), dt760_005.S256c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S256c5Column), Value, dt760_005.S256c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S256c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S256c5Column), dt760_005.S256c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S261 and S262 each have only c1 and c2. Each pair is still declared in full, with the
        ''' read-write form first and the flag-taking overload after it.
        ''' </summary>
        Public Property S261c1() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S261c1Column), dt760_005.S261c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S261c1Column), Value, dt760_005.S261c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S261c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S261c1Column), dt760_005.S261c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S261c2() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S261c2Column), dt760_005.S261c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write lands only in S261c2. Code that keeps S261 and S262 in step must set
                ' both itself.
                SetField(Me(dt760_005.S261c2Column), Value, dt760_005.S261c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S261c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S261c2Column), dt760_005.S261c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S262c1 repeats the S261 layout one number higher. Both pairs must keep matching column
        ''' references when either group is edited.
        ''' </summary>
        Public Property S262c1() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S262c1Column), dt760_005.S262c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S262c1Column), Value, dt760_005.S262c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S262c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S262c1Column), dt760_005.S262c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S262c2() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S262c2Column), dt760_005.S262c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S262c2Column), Value, dt760_005.S262c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S262c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S262c2Column), dt760_005.S262c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S470c3 stands alone in its number, yet it uses the same two accessors. The group prefix
        ''' does not change how the property reads or writes.
        ''' </summary>
        Public Property S470c3() As Long
            Get
                Return GetFieldlong(Me(dt760_005.S470c3Column), dt760_005.S470c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_005.S470c3Column), Value, dt760_005.S470c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S470c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_005.S470c3Column), dt760_005.S470c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both S493Totale forms carry Overloads. Visual Basic requires every overload of a name
        ''' within one class to agree on that keyword, and the bolNegative form is declared in
        ''' ds760_Obbligatori.12.vb, so removing the keyword here alone would stop the class from
        ''' compiling.
        ''' </summary>
        Public Overloads Property S493Totale() As Long
            Get
                ' The total is read with False, like every parameterless getter. Code that
                ' compares it with the parts should read both sides with the same flag, so the
                ' sign handling matches.
                Return GetFieldlong(Me(dt760_005.S493TotaleColumn), dt760_005.S493TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The total is stored like any other field. Nothing here recomputes it from the
                ' other columns, so whoever sets the parts must also set this value.
                SetField(Me(dt760_005.S493TotaleColumn), Value, dt760_005.S493TotaleColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
