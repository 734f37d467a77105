Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlTypes
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System
Imports System.Runtime.CompilerServices

Partial Public Class ds760_093
    Inherits DataSetBase


    Partial Public Class _760_093Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is a read-only overload. bolNegative is passed unchanged to GetFieldlong along with
        ''' the current value and the column name.
        ''' </summary>
        Public ReadOnly Property U154c1A(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the row's current value through the DataRow indexer. The same
                ' column's ColumnName is passed next to it, so the name always matches the cell
                ' even if the column is renamed. For a null cell the indexer returns DBNull.Value
                ' rather than throwing, so GetFieldlong, not this property, decides what such a
                ' read gives back.
                Return GetFieldlong(Me(dt760_093.U154c1AColumn), dt760_093.U154c1AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each numeric column comes as a pair: a read/write property whose getter always passes
        ''' False, and a read-only overload that takes bolNegative. Reading U154c2 therefore gives
        ''' the same result as U154c2(False).
        ''' </summary>
        Public Property U154c2() As Long
            Get
                ' The DataRow indexer reads the current version of the cell. On a row already
                ' marked deleted, this read throws DeletedRowInaccessibleException before
                ' GetFieldlong is ever reached.
                Return GetFieldlong(Me(dt760_093.U154c2Column), dt760_093.U154c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField takes its arguments in a different order from GetFieldlong: the current
                ' cell value first, then the new value, then the column name. Keep that order when
                ' copying a pair for a new column.
                SetField(Me(dt760_093.U154c2Column), value, dt760_093.U154c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property U154c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Both forms read the same stored cell. If the row holds 5, U154c2 and
                ' U154c2(True) differ only in the flag handed to GetFieldlong, so any difference
                ' between the two results comes from GetFieldlong alone.
                Return GetFieldlong(Me(dt760_093.U154c2Column), dt760_093.U154c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U154c2A is a column of its own with its own column object. Writing U154c2A leaves U154c2
        ''' untouched, and the reverse holds too.
        ''' </summary>
        Public Property U154c2A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c2AColumn), dt760_093.U154c2AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is a Long and cannot be null. A caller who assigns Nothing passes 0 to
                ' SetField, so these numeric setters offer no way to write a null into the column.
                SetField(Me(dt760_093.U154c2AColumn), value, dt760_093.U154c2AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c2AColumn), dt760_093.U154c2AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every pair names its column five times across the two getters and the setter. When
        ''' copying a pair to add a column, all five must point at the same column, or reads and
        ''' writes would reach different cells.
        ''' </summary>
        Public Property U154c4() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c4Column), dt760_093.U154c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c4Column), value, dt760_093.U154c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling U154c4 with no argument resolves to the read/write form above. Supplying the
        ''' Boolean selects this overload, which cannot be assigned to.
        ''' </summary>
        Public ReadOnly Property U154c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c4Column), dt760_093.U154c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c5() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c5Column), dt760_093.U154c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c5Column), value, dt760_093.U154c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c5Column), dt760_093.U154c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c8A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c8AColumn), dt760_093.U154c8AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A write here goes only to U154c8A. No other column in the row is recalculated or
                ' checked by this setter.
                SetField(Me(dt760_093.U154c8AColumn), value, dt760_093.U154c8AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c8A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c8AColumn), dt760_093.U154c8AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c9() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c9Column), dt760_093.U154c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Unlike the coded text columns, the numeric setters check nothing before calling
                ' SetField. Any Long from Long.MinValue to Long.MaxValue is handed on unchanged.
                SetField(Me(dt760_093.U154c9Column), value, dt760_093.U154c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c9Column), dt760_093.U154c9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c9A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c9AColumn), dt760_093.U154c9AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c9AColumn), value, dt760_093.U154c9AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c9A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c9AColumn), dt760_093.U154c9AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c11() As Long
            Get
                ' The getter applies no range check of its own. Whatever Long GetFieldlong returns
                ' goes straight to the caller.
                Return GetFieldlong(Me(dt760_093.U154c11Column), dt760_093.U154c11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c11Column), value, dt760_093.U154c11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c11Column), dt760_093.U154c11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c12() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c12Column), dt760_093.U154c12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c12Column), value, dt760_093.U154c12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c12Column), dt760_093.U154c12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a coded text column. Only the setter checks the value, so the getter returns
        ''' whatever the column holds, including values written by other paths.
        ''' </summary>
        Public Property U154c15() As String
            Get
                ' The text getter goes through GetFieldString, which takes no flag. For that
                ' reason the text columns have no bolNegative overload alongside them.
                Return GetFieldString(Me(dt760_093.U154c15Column), dt760_093.U154c15Column.ColumnName)
            End Get
            Set(ByVal value As String)

				' The code list is a single string split on the separator, and the value must
				' equal one of the listed codes exactly. The single space is one of the listed
				' codes. A value of Nothing skips the check and clears the column.
				If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F|G|H|I|J|K|L|M|N".Split("|"c).Contains(value.ToString()) Then
					' A rejected value leaves the stored field as it was and raises no exception,
					' so the setter alone does not tell the caller that nothing was written.
					' MsgBox is modal and holds the calling thread until the user dismisses it.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U154c15 della tabella 760_093", value.ToString()))
				Else
					' Only values that passed the code check reach the column through this setter.
					SetField(Me(dt760_093.U154c15Column), value, dt760_093.U154c15Column.ColumnName)
				End If

            End Set
        End Property

        Public Property U154c16A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c16AColumn), dt760_093.U154c16AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c16AColumn), value, dt760_093.U154c16AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c16A(ByVal bolNegative As Boolean) As Long
            Get
                ' Because the flag is a parameter, the same row can be read both ways in one
                ' expression. For example, U154c16A(True) and U154c16A are read from the one
                ' stored cell, and each is passed through GetFieldlong separately.
                Return GetFieldlong(Me(dt760_093.U154c16AColumn), dt760_093.U154c16AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c17() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c17Column), dt760_093.U154c17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c17Column), value, dt760_093.U154c17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c17Column), dt760_093.U154c17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c17A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c17AColumn), dt760_093.U154c17AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning U154c17A does not touch U154c17. The suffix marks a different column
                ' with its own column object, not a variant of the same one.
                SetField(Me(dt760_093.U154c17AColumn), value, dt760_093.U154c17AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c17A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c17AColumn), dt760_093.U154c17AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c19() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c19Column), dt760_093.U154c19Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U154c19Column), value, dt760_093.U154c19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c19Column), dt760_093.U154c19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U154c20() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c20Column), dt760_093.U154c20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Read and write go through the same column object, dt760_093.U154c20Column. A
                ' value set here is the one the getters above will read back, subject to whatever
                ' GetFieldlong and SetField do with it.
                SetField(Me(dt760_093.U154c20Column), value, dt760_093.U154c20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U154c20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U154c20Column), dt760_093.U154c20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This setter has the same structure as U154c15. If the message or the check changes,
        ''' change both together so the two columns keep behaving alike.
        ''' </summary>
        Public Property U154c23() As String
            Get
                Return GetFieldString(Me(dt760_093.U154c23Column), dt760_093.U154c23Column.ColumnName)
            End Get
            Set(ByVal value As String)

				' This column follows the same rule as U154c15 with a shorter list: a space and
				' the codes A through G. A code such as H or N is accepted for U154c15 but
				' rejected here.
				If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F|G".Split("|"c).Contains(value.ToString()) Then
					' With the value "H", the Italian message names H and column U154c23, and the
					' column keeps its earlier value. The same code H would be stored without
					' complaint by the U154c15 setter.
					MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U154c23 della tabella 760_093", value.ToString()))
				Else
					' Contains on the string array compares with case-sensitive ordinal equality.
					' For example, "a" is rejected while "A" reaches this line. Nothing also
					' reaches this branch and is passed to SetField as is.
					SetField(Me(dt760_093.U154c23Column), value, dt760_093.U154c23Column.ColumnName)
				End If

            End Set
        End Property

        ''' <summary>
        ''' The U155 columns follow the same pairing as the U154 ones: the parameterless getter
        ''' hard-codes False, and writes go through SetField with the column's own name.
        ''' </summary>
        Public Property U155c1A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U155c1AColumn), dt760_093.U155c1AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U155c1AColumn), value, dt760_093.U155c1AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U155c1A(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the U154 overloads, only the flag differs from the parameterless getter.
                ' The cell read and the column name passed are identical.
                Return GetFieldlong(Me(dt760_093.U155c1AColumn), dt760_093.U155c1AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U155c2() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U155c2Column), dt760_093.U155c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_093.U155c2Column), value, dt760_093.U155c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U155c2(ByVal bolNegative As Boolean) As Long
            Get
                ' U155c2(True) and U155c2(False) read the one U155c2 cell. The flag is the only
                ' input that changes between them.
                Return GetFieldlong(Me(dt760_093.U155c2Column), dt760_093.U155c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U155c2A() As Long
            Get
                Return GetFieldlong(Me(dt760_093.U155c2AColumn), dt760_093.U155c2AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' U155c2A keeps its own value. Setting it leaves U155c2 and the U154c2A column as
                ' they were.
                SetField(Me(dt760_093.U155c2AColumn), value, dt760_093.U155c2AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property U155c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_093.U155c2AColumn), dt760_093.U155c2AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U155c4() As Long
            Get
                ' The getter reads the cell's current version. A change made through the setter
                ' below is visible here at once, before the row's changes are accepted.
                Return GetFieldlong(Me(dt760_093.U155c4Column), dt760_093.U155c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new Long is passed to SetField together with the current cell value read
                ' just before the call. Whatever SetField does with those two values is the whole
                ' effect of this setter.
                SetField(Me(dt760_093.U155c4Column), value, dt760_093.U155c4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
