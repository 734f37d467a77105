' Gives the nested row type of a typed data set strongly typed Long access to a run of columns of
' the table dt760_103, with one property per column. Each read-write property reads its cell
' through GetFieldlong with the last argument fixed to False. It writes through SetField, passing
' the current cell value, the new Long and the column's own name. Most columns also get a
' read-only overload that takes a Boolean and forwards it to GetFieldlong, so both forms read the
' same cell and differ only in that argument. The properties keep no state of their own, and no
' call order is required between them.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_103
    Inherits DataSetBase
    Partial Public Class _760_103Row
        Inherits DataRowBase

        ''' <summary>
        ''' For each column, the plain getter passes False as the third argument, so row.FC71c2 and
        ''' row.FC71c2(False) make the same GetFieldlong call with the same arguments.
        ''' </summary>
        Public Overloads Property FC71c2() As Long
            Get
                ' Me(column) indexes this DataRow by the column object and gives the raw cell
                ' value. The name is read from that same column object, so the two arguments
                ' cannot refer to different columns.
                Return GetFieldlong(Me(dt760_103.FC71c2Column), dt760_103.FC71c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell value as it stands before the write, the new Long and
                ' the column name. Any checking or conversion of the value is left to that helper,
                ' because this setter does nothing else.
                SetField(Me(dt760_103.FC71c2Column), Value, dt760_103.FC71c2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Visual Basic requires Overloads on every declaration of a name once one of them uses it.
        ''' The Boolean parameter is the only thing that separates this signature from the
        ''' parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property FC71c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged, and this class applies no sign logic
                ' of bridator own.
                Return GetFieldlong(Me(dt760_103.FC71c2Column), dt760_103.FC71c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' When adding a column, copy both the read-write property and its flagged read-only twin.
        ''' Then change the column reference in all four calls, because a missed one still compiles
        ''' and quietly reads or writes a neighbouring cell.
        ''' </summary>
        Public Overloads Property FC71c3() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c3Column), dt760_103.FC71c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC71c3Column), Value, dt760_103.FC71c3Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' With bolNegative set to True this becomes GetFieldlong(cell, name, True). With False it
        ''' is the same call the plain FC71c3 getter makes.
        ''' </summary>
        Public Overloads ReadOnly Property FC71c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c3Column), dt760_103.FC71c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Nothing is cached in the row object, so a read that follows a write goes back to the
        ''' cell through Me(column) rather than returning the value just assigned.
        ''' </summary>
        Public Overloads Property FC71c4() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c4Column), dt760_103.FC71c4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC71c4Column), Value, dt760_103.FC71c4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The modifiers come in the order Overloads Public here rather than Public Overloads.
        ''' Visual Basic accepts either order, so this declaration behaves like the ones that use
        ''' the other order.
        ''' </summary>
        Overloads Public ReadOnly Property FC71c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c4Column), dt760_103.FC71c4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The setter's parameter is a Long, so an Integer argument widens silently. Because Option
        ''' Strict is Off, a Double argument is also narrowed without a cast, rounding half to even:
        ''' 2.5 stores as 2 and 3.5 as 4, and an out-of-range value throws OverflowException at run
        ''' time.
        ''' </summary>
        Public Overloads Property FC71c5() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c5Column), dt760_103.FC71c5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC71c5Column), Value, dt760_103.FC71c5Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC71c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c5Column), dt760_103.FC71c5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This completes the FC71 accessors. Each one is independent of the others, so removing or
        ''' reordering any of them affects only the code that names that column.
        ''' </summary>
        Public Overloads Property FC71c6() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c6Column), dt760_103.FC71c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC71c6Column), Value, dt760_103.FC71c6Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC71c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC71c6Column), dt760_103.FC71c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The FC72 group repeats the same two-property pattern. Only the column reference taken
        ''' from dt760_103 changes from one property to the next.
        ''' </summary>
        Public Overloads Property FC72c1() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c1Column), dt760_103.FC72c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c1Column), Value, dt760_103.FC72c1Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c1Column), dt760_103.FC72c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' A getter's result reaches the caller as Long. Under Option Strict Off, any narrowing
        ''' from what GetFieldlong returns is accepted at compile time and checked only when it
        ''' runs.
        ''' </summary>
        Public Overloads Property FC72c2() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c2Column), dt760_103.FC72c2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c2Column), Value, dt760_103.FC72c2Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c2Column), dt760_103.FC72c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property FC72c3() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c3Column), dt760_103.FC72c3Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c3Column), Value, dt760_103.FC72c3Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c3Column), dt760_103.FC72c3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The setter takes no flag. Whatever GetFieldlong does with bolNegative on a read has no
        ''' counterpart on the write side, which passes only the value and the column name.
        ''' </summary>
        Public Overloads Property FC72c4() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c4Column), dt760_103.FC72c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c4Column), Value, dt760_103.FC72c4Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c4Column), dt760_103.FC72c4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property FC72c5() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c5Column), dt760_103.FC72c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c5Column), Value, dt760_103.FC72c5Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c5Column), dt760_103.FC72c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read-write property and its flagged overload must keep naming the same column.
        ''' Otherwise row.FC72c6 and row.FC72c6(False) would stop returning the same value.
        ''' </summary>
        Public Overloads Property FC72c6() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c6Column), dt760_103.FC72c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c6Column), Value, dt760_103.FC72c6Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c6Column), dt760_103.FC72c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC72c7 carries the FC72 group past c6. Nothing in the class ties these suffixes to a
        ''' count; each property simply names its own column.
        ''' </summary>
        Public Overloads Property FC72c7() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c7Column), dt760_103.FC72c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC72c7Column), Value, dt760_103.FC72c7Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC72c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC72c7Column), dt760_103.FC72c7Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The FC73 group starts again at c1 and follows the same pairing of a read-write property
        ''' and a flagged read-only overload.
        ''' </summary>
        Public Overloads Property FC73c1() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c1Column), dt760_103.FC73c1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC73c1Column), Value, dt760_103.FC73c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is ReadOnly, so an assignment such as row.FC73c1(True) = 5 does not
        ''' compile. Writes must go through the parameterless property.
        ''' </summary>
        Overloads Public ReadOnly Property FC73c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c1Column), dt760_103.FC73c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property FC73c2() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c2Column), dt760_103.FC73c2Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC73c2Column), Value, dt760_103.FC73c2Column.ColumnName)
            End Set
        End Property

        Overloads Public ReadOnly Property FC73c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c2Column), dt760_103.FC73c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Getter and setter both index the row with the column object rather than a string name,
        ''' so a column rename in the table does not break them.
        ''' </summary>
        Public Overloads Property FC73c3() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c3Column), dt760_103.FC73c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC73c3Column), Value, dt760_103.FC73c3Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC73c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c3Column), dt760_103.FC73c3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Overloads Property FC73c4() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c4Column), dt760_103.FC73c4Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC73c4Column), Value, dt760_103.FC73c4Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC73c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c4Column), dt760_103.FC73c4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' FC73c5 closes the FC73 group. Its setter and its flagged getter touch the same cell as
        ''' every other accessor named FC73c5.
        ''' </summary>
        Public Overloads Property FC73c5() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c5Column), dt760_103.FC73c5Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC73c5Column), Value, dt760_103.FC73c5Column.ColumnName)
            End Set
        End Property

        Overloads Public ReadOnly Property FC73c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC73c5Column), dt760_103.FC73c5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The FC74 group has the same shape. Its setter stores a whole Long through SetField, with
        ''' no extra handling in this class.
        ''' </summary>
        Public Overloads Property FC74c1() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC74c1Column), dt760_103.FC74c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC74c1Column), Value, dt760_103.FC74c1Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC74c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC74c1Column), dt760_103.FC74c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' FC74c2 reads with False through the plain getter and with the caller's flag through the
        ''' overload below, both from the FC74c2Column cell.
        ''' </summary>
        Public Overloads Property FC74c2() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC74c2Column), dt760_103.FC74c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_103.FC74c2Column), Value, dt760_103.FC74c2Column.ColumnName)
            End Set
        End Property


        Overloads Public ReadOnly Property FC74c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC74c2Column), dt760_103.FC74c2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This column has only the plain accessor pair and is declared without Overloads, because
        ''' no flagged read-only variant shares bridator name. A caller needing the sign option for it
        ''' has no property to use.
        ''' </summary>
        Public Property FC75c1() As Long
            Get
                ' This getter uses the same helper and argument order as every other plain getter
                ' in the class, so it returns the same result that reading any other column this
                ' way would give.
                Return GetFieldlong(Me(dt760_103.FC75c1Column), dt760_103.FC75c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Adding a flagged overload for FC75c1 later would also mean marking this property
                ' Overloads, because every declaration that shares a name must agree on that
                ' modifier.
                SetField(Me(dt760_103.FC75c1Column), Value, dt760_103.FC75c1Column.ColumnName)
            End Set
        End Property

    End Class
  
End Class
