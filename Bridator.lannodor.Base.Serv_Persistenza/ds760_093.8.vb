' Exposes the columns of the dt760_093 table as typed Int64 properties on the nested row class of
' the ds760_093 dataset. Callers read and write cells by property name instead of looking up a
' column. Every read goes through GetFieldlong with the row's current cell, the column name and a
' bolNegative flag. Every write goes through SetField with the current cell, the new value and the
' column name. Most columns come as a pair: a read-write property that passes False for the flag,
' and a read-only overload that lets the caller choose it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_093
    Inherits DataSetBase

    Partial Public Class _760_093Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reads and writes the U100c1AColumn cell of this row. Both accessors find the cell and
        ''' its name through the same column object, so the value and the name handed on refer to
        ''' one column.
        ''' </summary>
        Public Property U100c1A() As Int64
            Get
                ' Me(column) looks the cell up through the row's default indexer. Passing False as
                ' the last argument makes this the same call as U100c1A(False), so row.U100c1A and
                ' row.U100c1A(False) return the same Int64 for the same cell.
                Return GetFieldlong(Me(dt760_093.U100c1AColumn), dt760_093.U100c1AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter hands SetField the cell's current content together with the new value
                ' and the column name, instead of assigning through the indexer. Whatever handling
                ' a write needs is therefore done in SetField, not here.
                SetField(Me(dt760_093.U100c1AColumn), value, dt760_093.U100c1AColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloads the property by parameter: VB lets U100c1A and U100c1A(flag) coexist. This
        ''' form has no Set, so an assignment such as row.U100c1A(True) = 5 does not compile, and
        ''' writes go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property U100c1A(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is forwarded unchanged, so its effect on the returned number rests
                ' entirely in GetFieldlong.
                Return GetFieldlong(Me(dt760_093.U100c1AColumn), dt760_093.U100c1AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' U100c1B is backed by its own column, so setting it leaves U100c1A untouched even though
        ''' their names differ by one letter.
        ''' </summary>
        Public Property U100c1B() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c1BColumn), dt760_093.U100c1BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c1BColumn), value, dt760_093.U100c1BColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c1B(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c1BColumn), dt760_093.U100c1BColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When adding a field, copy a whole pair and change every column reference in both bridator
        ''' getters and bridator setter. A missed one still compiles, because all columns here are
        ''' reached through the same table field.
        ''' </summary>
        Public Property U100c2() As Int64
            Get
                ' The column object is read twice, once to fetch the cell and once for its
                ' ColumnName. If only one of the two is edited when this pair is copied, the value
                ' comes from one column while the name given to GetFieldlong belongs to another.
                Return GetFieldlong(Me(dt760_093.U100c2Column), dt760_093.U100c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c2Column), value, dt760_093.U100c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c2(ByVal bolNegative As Boolean) As Int64
            Get
                ' Like every flag overload here, this one reads the same cell as its parameterless
                ' partner; the two differ only in the flag, not in the column.
                Return GetFieldlong(Me(dt760_093.U100c2Column), dt760_093.U100c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c2A() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c2AColumn), dt760_093.U100c2AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c2AColumn), value, dt760_093.U100c2AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c2A(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c2AColumn), dt760_093.U100c2AColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c3() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c3Column), dt760_093.U100c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c3Column), value, dt760_093.U100c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c3Column), dt760_093.U100c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c3A() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c3AColumn), dt760_093.U100c3AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c3AColumn), value, dt760_093.U100c3AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c3A(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c3AColumn), dt760_093.U100c3AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The property type fixes the result to Int64, and the getter returns GetFieldlong's
        ''' result as is, so any conversion from the cell's content happens there.
        ''' </summary>
        Public Property U100c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c4Column), dt760_093.U100c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c4Column), value, dt760_093.U100c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c4Column), dt760_093.U100c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c5() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c5Column), dt760_093.U100c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c5Column), value, dt760_093.U100c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c5Column), dt760_093.U100c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c6() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c6Column), dt760_093.U100c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c6Column), value, dt760_093.U100c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c6Column), dt760_093.U100c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' None of these getters checks for a missing or empty cell itself; how such a cell maps to
        ''' a number is decided in GetFieldlong.
        ''' </summary>
        Public Property U100c7() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c7Column), dt760_093.U100c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c7Column), value, dt760_093.U100c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c7Column), dt760_093.U100c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c8() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c8Column), dt760_093.U100c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c8Column), value, dt760_093.U100c8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c8(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c8Column), dt760_093.U100c8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U100c9() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c9Column), dt760_093.U100c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U100c9Column), value, dt760_093.U100c9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U100c9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U100c9Column), dt760_093.U100c9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The U101 columns start here and follow the same pattern as the U100 ones. Each pair
        ''' still needs its own column reference, since nothing ties a property to its column except
        ''' the expressions inside it.
        ''' </summary>
        Public Property U101c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c1Column), dt760_093.U101c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c1Column), value, dt760_093.U101c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c1Column), dt760_093.U101c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U101c1A() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c1AColumn), dt760_093.U101c1AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c1AColumn), value, dt760_093.U101c1AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c1A(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c1AColumn), dt760_093.U101c1AColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U101c1B() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c1BColumn), dt760_093.U101c1BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c1BColumn), value, dt760_093.U101c1BColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c1B(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c1BColumn), dt760_093.U101c1BColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U101c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c2Column), dt760_093.U101c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c2Column), value, dt760_093.U101c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c2Column), dt760_093.U101c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U101c2A() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c2AColumn), dt760_093.U101c2AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c2AColumn), value, dt760_093.U101c2AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c2A(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c2AColumn), dt760_093.U101c2AColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U101c3() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c3Column), dt760_093.U101c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c3Column), value, dt760_093.U101c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c3Column), dt760_093.U101c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property U101c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c4Column), dt760_093.U101c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_093.U101c4Column), value, dt760_093.U101c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U101c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c4Column), dt760_093.U101c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the columns above, U101c5 is declared only in its read-write form, so every read
        ''' of it passes False for bolNegative.
        ''' </summary>
        Public Property U101c5() As Int64
            Get
                Return GetFieldlong(Me(dt760_093.U101c5Column), dt760_093.U101c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' As with the other setters, value is typed Int64, so a caller passing a narrower
                ' integer has it widened before SetField sees it.
                SetField(Me(dt760_093.U101c5Column), value, dt760_093.U101c5Column.ColumnName)
            End Set
        End Property
    End Class

End Class
