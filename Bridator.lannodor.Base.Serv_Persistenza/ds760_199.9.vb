Option Strict Off
Option Explicit On

Imports System



Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The Boolean is handed straight to GetFieldlong as bridator negative-number flag. In this
        ''' class S06_c4 is available only through this read-only overload, so it cannot be assigned
        ''' through the row here.
        ''' </summary>
        Public ReadOnly Property S06_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) yields the raw cell content, which is DBNull.Value when the column
                ' holds no data. Turning that into a Long is left to GetFieldlong, so empty cells
                ' behave however GetFieldlong treats them.
                Return GetFieldlong(Me(Me.dt760_199.S06_c4Column), Me.dt760_199.S06_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each cell is exposed twice under one name. This parameterless property reads with the
        ''' flag fixed to False and is the only way to write the cell. The overload taking
        ''' bolNegative is read-only. Callers choose between them by writing row.S07_c1 or
        ''' row.S07_c1(True). Visual Basic accepts the shared name only because the two parameter
        ''' lists differ, so renaming either one changes every caller that relies on it.
        ''' </summary>
        Public Property S07_c1() As Long
            Get
                ' The getter reads the cell again on every access and holds no copy in the row, so
                ' a change made through the setter or by other code on the same cell shows on the
                ' next read.
                Return GetFieldlong(Me(Me.dt760_199.S07_c1Column), Me.dt760_199.S07_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current cell content, the new value and the column name.
                ' This setter adds no range or sign check of bridator own, so any rule on stored values
                ' has to live in SetField or in the table.
                SetField(Me(Me.dt760_199.S07_c1Column), Value, Me.dt760_199.S07_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False here gives the same result as the parameterless getter above, since that
        ''' getter calls GetFieldlong with the same column and False.
        ''' </summary>
        Public ReadOnly Property S07_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag here comes from the caller instead of being fixed at False, so
                ' row.S07_c1(True) and row.S07_c1 can return different numbers for the same stored
                ' cell, depending on what GetFieldlong does with the flag.
                Return GetFieldlong(Me(Me.dt760_199.S07_c1Column), Me.dt760_199.S07_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each writable cell is named six times across its two properties: twice in the getter,
        ''' twice in the setter and twice in the flagged overload. Pointing a property at another
        ''' column means changing all six.
        ''' </summary>
        Public Property S07_c2() As Long
            Get
                ' The literal False is the only difference from the overload below. Changing it
                ' would alter the result for every caller that reads S07_c2 without an argument.
                Return GetFieldlong(Me(Me.dt760_199.S07_c2Column), Me.dt760_199.S07_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Visual Basic evaluates the arguments left to right before the call, so the cell
                ' is read first and SetField sees the content as it was before this assignment.
                SetField(Me(Me.dt760_199.S07_c2Column), Value, Me.dt760_199.S07_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared ReadOnly, so a statement such as row.S07_c2(True) = 5 does not compile and
        ''' every write to this cell goes through the parameterless S07_c2.
        ''' </summary>
        Public ReadOnly Property S07_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S07_c2Column), Me.dt760_199.S07_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In a caller compiled with Option Strict Off, row.S07_c3 = 2.5 hands 2 to this setter,
        ''' because Visual Basic rounds halves to the even number when narrowing Double to Long.
        ''' Under Option Strict On that line does not compile.
        ''' </summary>
        Public Property S07_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S07_c3Column), Me.dt760_199.S07_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S07_c3Column), Value, Me.dt760_199.S07_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S07_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading row.S07_c3(True) and then row.S07_c3(False) makes two separate
                ' GetFieldlong calls on the same cell that differ only in the last argument.
                Return GetFieldlong(Me(Me.dt760_199.S07_c3Column), Me.dt760_199.S07_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S07_c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S07_c4Column), Me.dt760_199.S07_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S07_c4Column), Value, Me.dt760_199.S07_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Two public properties share the name S07_c4, so a reflection lookup such as
        ''' GetType(_760_199Row).GetProperty("S07_c4") finds both and throws
        ''' AmbiguousMatchException. Name-based lookups have to give the parameter types as well.
        ''' </summary>
        Public ReadOnly Property S07_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S07_c4Column), Me.dt760_199.S07_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sections 7 to 10 repeat the same pattern for columns 1 to 4. The column object and the
        ''' column name passed in each call must name the same cell, otherwise a value would be read
        ''' from one column and reported under another.
        ''' </summary>
        Public Property S08_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c1Column), Me.dt760_199.S08_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S08_c1Column), Value, Me.dt760_199.S08_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S08_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c1Column), Me.dt760_199.S08_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S08_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c2Column), Me.dt760_199.S08_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S08_c2Column), Value, Me.dt760_199.S08_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S08_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Each read fetches S08_c2Column from dt760_199 again instead of keeping it in a
                ' field of the row, so the cell reached is whichever column dt760_199 returns at
                ' the moment of the call.
                Return GetFieldlong(Me(Me.dt760_199.S08_c2Column), Me.dt760_199.S08_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S08_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c3Column), Me.dt760_199.S08_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name passed last is read from the same column object as the first
                ' argument at call time, so a rename of that column changes the name SetField
                ' receives without any edit here.
                SetField(Me(Me.dt760_199.S08_c3Column), Value, Me.dt760_199.S08_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S08_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c3Column), Me.dt760_199.S08_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S08_c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c4Column), Me.dt760_199.S08_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The assigned Long reaches SetField unchanged, so row.S08_c4 = -7 passes -7. The
                ' negative flag that reads accept has no counterpart on writes.
                SetField(Me(Me.dt760_199.S08_c4Column), Value, Me.dt760_199.S08_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S08_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S08_c4Column), Me.dt760_199.S08_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S09_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c1Column), Me.dt760_199.S09_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' On a row whose cell holds no data, the first argument here is DBNull.Value, so
                ' the first assignment hands SetField DBNull.Value as the old content together
                ' with the new number.
                SetField(Me(Me.dt760_199.S09_c1Column), Value, Me.dt760_199.S09_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller passing a Boolean variable, as in row.S09_c1(isNegative), binds to this
        ''' overload. Passing an Integer such as 1 compiles only where implicit narrowing to Boolean
        ''' is allowed, and 1 then becomes True.
        ''' </summary>
        Public ReadOnly Property S09_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c1Column), Me.dt760_199.S09_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S09_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c2Column), Me.dt760_199.S09_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S09_c2Column), Value, Me.dt760_199.S09_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S09_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c2Column), Me.dt760_199.S09_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S09_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c3Column), Me.dt760_199.S09_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S09_c3Column), Value, Me.dt760_199.S09_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S09_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' The result is a Long, the 64-bit integer, so a caller storing it in an Integer
                ' makes a narrowing conversion that throws OverflowException for any value above
                ' 2147483647.
                Return GetFieldlong(Me(Me.dt760_199.S09_c3Column), Me.dt760_199.S09_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S09_c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c4Column), Me.dt760_199.S09_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S09_c4Column), Value, Me.dt760_199.S09_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S09_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S09_c4Column), Me.dt760_199.S09_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S10_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c1Column), Me.dt760_199.S10_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Both arguments reach the cell through Me, so an assignment on one row never
                ' touches the same column of any other row of dt760_199.
                SetField(Me(Me.dt760_199.S10_c1Column), Value, Me.dt760_199.S10_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S10_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c1Column), Me.dt760_199.S10_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S10_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c2Column), Me.dt760_199.S10_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S10_c2Column), Value, Me.dt760_199.S10_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S10_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c2Column), Me.dt760_199.S10_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S10_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c3Column), Me.dt760_199.S10_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' An assignment inside a loop such as For Each r In rows calls SetField once per
                ' row, each time with that row's own old content.
                SetField(Me(Me.dt760_199.S10_c3Column), Value, Me.dt760_199.S10_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S10_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c3Column), Me.dt760_199.S10_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S10_c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c4Column), Me.dt760_199.S10_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S10_c4Column), Value, Me.dt760_199.S10_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S10_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S10_c4Column), Me.dt760_199.S10_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Section 11 has accessors only for columns 1 to 3 in this class.
        ''' </summary>
        Public Property S11_c1() As Long
            Get
                ' In a caller compiled with Option Strict Off, row.S11_c1 = "12" also compiles and
                ' converts the string to 12 before the setter runs, while a non-numeric string
                ' throws InvalidCastException.
                Return GetFieldlong(Me(Me.dt760_199.S11_c1Column), Me.dt760_199.S11_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S11_c1Column), Value, Me.dt760_199.S11_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S11_c1Column), Me.dt760_199.S11_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S11_c2Column), Me.dt760_199.S11_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S11_c2Column), Value, Me.dt760_199.S11_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S11_c2Column), Me.dt760_199.S11_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Counting every block, 20 cells can be read and 19 written through this class. S06_c4
        ''' alone has no setter, sections 7 to 10 give 16 cells and section 11 gives 3.
        ''' </summary>
        Public Property S11_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S11_c3Column), Me.dt760_199.S11_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_199.S11_c3Column), Value, Me.dt760_199.S11_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor. Adding a cell needs both properties, with its column
                ' named in all six places, and a matching column member on dt760_199.
                Return GetFieldlong(Me(Me.dt760_199.S11_c3Column), Me.dt760_199.S11_c3Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
