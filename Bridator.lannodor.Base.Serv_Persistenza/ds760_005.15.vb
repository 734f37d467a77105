Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_005
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write accessor for one whole-number field. Every field in this row follows the same
        ''' pattern: this parameterless property for get and set, plus a read-only overload taking
        ''' the flag.
        ''' </summary>
        Public Property S252c1() As Long
            Get
                ' The plain getter always passes False for the flag, so S252c1 returns the same as
                ' S252c1(False). The current cell value and the column's own name go to the base
                ' helper together. The name is taken from the column object, not typed in, so it
                ' stays in step if the column is renamed.
                Return [GetFieldlong](Me(Me.dt760_005.S252c1Column), Me.dt760_005.S252c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through the base SetField with the same column pair as the getter.
                ' When adding or copying a field, the value column and the name column must be the
                ' same one, or the value lands in one column while the helper is told another's
                ' name.
                Me.SetField(Me(Me.dt760_005.S252c1Column), Value, Me.dt760_005.S252c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload. VB allows a property to be overloaded by bridator parameter list, so
        ''' callers choose the flag on read. It has no setter, so assignment must use the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property S252c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is handed to GetFieldlong unchanged. Any difference between
                ' S252c1(True) and S252c1(False) comes only from that helper.
                Return [GetFieldlong](Me(Me.dt760_005.S252c1Column), Me.dt760_005.S252c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same two-accessor pattern as S252c1. The getter, the setter and the overload must all
        ''' name S252c2Column, or reads and writes reach different cells.
        ''' </summary>
        Public Property S252c2() As Long
            Get
                ' The cell is read through the row's default indexer with the column object as its
                ' key, the same object whose ColumnName goes in as the second argument, so both
                ' arguments describe one column.
                Return [GetFieldlong](Me(Me.dt760_005.S252c2Column), Me.dt760_005.S252c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' If SetField declares its first parameter ByRef, VB passes this indexer
                ' expression by copy-in and copy-out: the current cell value goes in, and whatever
                ' SetField leaves in that parameter is written back to the cell after the call
                ' returns.
                Me.SetField(Me(Me.dt760_005.S252c2Column), Value, Me.dt760_005.S252c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameter name bolNegative is part of the public surface, because a caller using a
        ''' named argument, as in S252c2(bolNegative:=True), stops compiling if it is renamed here
        ''' or in any of the other nineteen overloads.
        ''' </summary>
        Public ReadOnly Property S252c2(ByVal bolNegative As Boolean) As Long
            Get
                ' GetFieldlong is written in square brackets, which in VB only escapes an
                ' identifier, so the call binds exactly as it would without them and the brackets
                ' can be kept or dropped with no change in behaviour.
                Return [GetFieldlong](Me(Me.dt760_005.S252c2Column), Me.dt760_005.S252c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S253 group has three columns, c1 through c3, each with the full set of getter,
        ''' setter and overload, and a fourth column would need all three of those added alongside
        ''' them.
        ''' </summary>
        Public Property S253c1() As Long
            Get
                ' Option Strict Off at the top of the file means that if GetFieldlong's result is
                ' not already a Long, the conversion to this property's type is accepted at
                ' compile time and checked only at run time.
                Return [GetFieldlong](Me(Me.dt760_005.S253c1Column), Me.dt760_005.S253c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because Option Strict Off allows implicit narrowing, callers may assign a Double
                ' here; VB rounds to the nearest even number on that conversion, so 2.5 stores 2
                ' and 3.5 stores 4, and a value outside the Long range raises an OverflowException
                ' before SetField runs.
                Me.SetField(Me(Me.dt760_005.S253c1Column), Value, Me.dt760_005.S253c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Every access goes through Me.dt760_005 again rather than a stored column
                ' reference, so if that member were Nothing the read would fail with a
                ' NullReferenceException before GetFieldlong is reached.
                Return [GetFieldlong](Me(Me.dt760_005.S253c1Column), Me.dt760_005.S253c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S253c2() As Long
            Get
                ' A compound assignment such as row.S253c2 += 1 reads through this getter, with
                ' the flag fixed at False, and then writes the sum through the setter, so any
                ' adjustment GetFieldlong makes for False is carried into the stored value.
                Return [GetFieldlong](Me(Me.dt760_005.S253c2Column), Me.dt760_005.S253c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S253c2Column), Value, Me.dt760_005.S253c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c2(ByVal bolNegative As Boolean) As Long
            Get
                ' When the flag depends on a runtime condition, the condition can be passed
                ' straight in, and S253c2(cond) gives the same result as choosing between
                ' S253c2(True) and S253c2(False) with an If.
                Return [GetFieldlong](Me(Me.dt760_005.S253c2Column), Me.dt760_005.S253c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S253c3() As Long
            Get
                ' S253c3 closes the S253 group, and its three accessors follow the shared template
                ' exactly, with S253c3Column in every position.
                Return [GetFieldlong](Me(Me.dt760_005.S253c3Column), Me.dt760_005.S253c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S253c3Column), Value, Me.dt760_005.S253c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c3(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S253c3Column), Me.dt760_005.S253c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S254 group holds five columns, c1 through c5, and like the other groups in this row
        ''' class it numbers them from 1 without gaps.
        ''' </summary>
        Public Property S254c1() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c1Column), Me.dt760_005.S254c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value arrives ByVal as a Long, a value type, so the setter works on its own copy
                ' and nothing SetField does to its second argument can change the caller's
                ' variable.
                Me.SetField(Me(Me.dt760_005.S254c1Column), Value, Me.dt760_005.S254c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c1(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c1Column), Me.dt760_005.S254c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S254c2() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c2Column), Me.dt760_005.S254c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S254c2Column), Value, Me.dt760_005.S254c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c2(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c2Column), Me.dt760_005.S254c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S254c3() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c3Column), Me.dt760_005.S254c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' VB evaluates arguments left to right, so the indexer read happens before
                ' SetField is entered, and SetField receives the cell as it stood just before this
                ' assignment alongside the new Value.
                Me.SetField(Me(Me.dt760_005.S254c3Column), Value, Me.dt760_005.S254c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c3(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c3Column), Me.dt760_005.S254c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S254c4 and S254c5 differ from S254c1 only in the column they name, so a copy made from
        ''' any of them must have all six column references replaced, two each in the getter, the
        ''' setter and the overload.
        ''' </summary>
        Public Property S254c4() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c4Column), Me.dt760_005.S254c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S254c4Column), Value, Me.dt760_005.S254c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c4(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c4Column), Me.dt760_005.S254c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S254c5() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c5Column), Me.dt760_005.S254c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S254c5Column), Value, Me.dt760_005.S254c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c5(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S254c5Column), Me.dt760_005.S254c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S255 is the largest group in this row, with six columns, c1 through c6, which makes
        ''' twelve properties for this one group.
        ''' </summary>
        Public Property S255c1() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c1Column), Me.dt760_005.S255c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S255c1Column), Value, Me.dt760_005.S255c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S255c1(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c1Column), Me.dt760_005.S255c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S255c2() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c2Column), Me.dt760_005.S255c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S255c2Column), Value, Me.dt760_005.S255c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S255c2(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c2Column), Me.dt760_005.S255c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S255c3() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c3Column), Me.dt760_005.S255c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S255c3Column), Value, Me.dt760_005.S255c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S255c3(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c3Column), Me.dt760_005.S255c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S255c4() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c4Column), Me.dt760_005.S255c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S255c4Column), Value, Me.dt760_005.S255c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S255c4(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c4Column), Me.dt760_005.S255c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S255c5() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c5Column), Me.dt760_005.S255c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S255c5Column), Value, Me.dt760_005.S255c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S255c5(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c5Column), Me.dt760_005.S255c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S255c6 is the last column of its group, and the S256 group that follows starts its
        ''' column suffix again at c1.
        ''' </summary>
        Public Property S255c6() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c6Column), Me.dt760_005.S255c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S255c6Column), Value, Me.dt760_005.S255c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S255c6(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S255c6Column), Me.dt760_005.S255c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S256 group has four columns, c1 through c4, which brings this row to twenty Long
        ''' columns, each read and written through the same two helpers.
        ''' </summary>
        Public Property S256c1() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c1Column), Me.dt760_005.S256c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S256c1Column), Value, Me.dt760_005.S256c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S256c1(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c1Column), Me.dt760_005.S256c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S256c2() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c2Column), Me.dt760_005.S256c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S256c2Column), Value, Me.dt760_005.S256c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S256c2(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c2Column), Me.dt760_005.S256c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S256c3() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c3Column), Me.dt760_005.S256c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S256c3Column), Value, Me.dt760_005.S256c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S256c3(ByVal bolNegative As Boolean) As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c3Column), Me.dt760_005.S256c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S256c4 is the final field in this row, and a column appended after it needs its own
        ''' parameterless property and read-only overload, with the new column object named in all
        ''' six places.
        ''' </summary>
        Public Property S256c4() As Long
            Get
                Return [GetFieldlong](Me(Me.dt760_005.S256c4Column), Me.dt760_005.S256c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.S256c4Column), Value, Me.dt760_005.S256c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S256c4(ByVal bolNegative As Boolean) As Long
            Get
                ' This last overload passes bolNegative through like the other nineteen, and none
                ' of the twenty reads in this row examines or alters the flag before the call.
                Return [GetFieldlong](Me(Me.dt760_005.S256c4Column), Me.dt760_005.S256c4Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
