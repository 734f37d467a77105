Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds760_110
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_110Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each count column has exactly two accessors: this read/write one, whose getter always
        ''' uses False for the negative flag, and the read-only overload below that takes the flag.
        ''' Adding a column means adding both and naming the same column in the getter, the setter
        ''' and the overload.
        ''' </summary>
        Public Property NumCapiN30() As Long
            Get
                ' Me(...) returns DBNull.Value for an empty cell without throwing, so what an
                ' empty NumCapiN30 yields is decided by GetFieldlong, not here. Passing False
                ' makes this getter return the same as NumCapiN30(False).
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN30Column), dt760_110.NumCapiN30Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' The current cell is read through Me(...) before SetField runs, so on a deleted
                ' row this setter throws DeletedRowInaccessibleException from that read and
                ' SetField is never reached. SetField gets the current value, the new value and
                ' the column name.
                Me.SetField(Me(dt760_110.NumCapiN30Column), Value, dt760_110.NumCapiN30Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloads NumCapiN30 by the Boolean argument and is read-only. Callers choose the
        ''' negative handling only on reads; writes always go through the parameterless setter,
        ''' which takes no such flag.
        ''' </summary>
        Public ReadOnly Property [NumCapiN30](ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off, this CType compiles whatever GetFieldlong declares as
                ' bridator return type, so a value that cannot become a Long fails only at run
                ' time, not at build time.
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN30Column), dt760_110.NumCapiN30Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Every property from here on repeats the NumCapiN30 pattern. The plain getter always
        ''' passes False, and only the overload with bolNegative lets the caller choose.
        ''' </summary>
        Public Property NumCapi8() As Long
            Get
                ' Reading a deleted row fails in this getter as it does in the setter: Me(...)
                ' throws DeletedRowInaccessibleException before GetFieldlong is called, so check
                ' RowState first when reading rows that may have been deleted.
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi8Column), dt760_110.NumCapi8Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' The setter takes a Long, so conversion happens in the caller before this line
                ' runs. In a caller compiled with Option Strict Off, a Double of 2.5 becomes 2 and
                ' 3.5 becomes 4 under banker's rounding, and a Decimal outside the Int64 range
                ' throws OverflowException.
                Me.SetField(Me(dt760_110.NumCapi8Column), Value, dt760_110.NumCapi8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The brackets only escape the identifier, so [NumCapi8] and NumCapi8 are the same name,
        ''' which is what makes them overloads. For the same reason, Type.GetProperty("NumCapi8")
        ''' with only a name throws AmbiguousMatchException, so reflection code must also pass the
        ''' parameter types.
        ''' </summary>
        Public ReadOnly Property [NumCapi8](ByVal bolNegative As Boolean) As Long
            Get
                ' row.NumCapi8(False) and row.NumCapi8 return the same value, and only
                ' row.NumCapi8(True) can differ, in a way decided by GetFieldlong alone. An
                ' assignment such as row.NumCapi8(True) = 5 does not compile because this overload
                ' has no setter.
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi8Column), dt760_110.NumCapi8Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' NumCapiN8 is a separate column from NumCapi8. Nothing here links the two, so writing one
        ''' never changes the other.
        ''' </summary>
        Public Property NumCapiN8() As Long
            Get
                ' GetFieldlong receives the cell content, not the column, so it cannot read the
                ' row again. The column name passed beside it is its only way to tell which column
                ' the value came from.
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN8Column), dt760_110.NumCapiN8Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' The name comes from the column object rather than from a literal. Renaming the
                ' column in the table therefore changes the string passed here, while callers keep
                ' using the property name NumCapiN8.
                Me.SetField(Me(dt760_110.NumCapiN8Column), Value, dt760_110.NumCapiN8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN8](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN8Column), dt760_110.NumCapiN8Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' Each access reads the cell again, and the row class keeps no copy of its own. A value
        ''' written directly through Me(column), or by loading the table, is seen on the next read.
        ''' </summary>
        Public Property NumCapi31() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi31Column), dt760_110.NumCapi31Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Trace of row.NumCapi31 = 12: the current cell goes to SetField as its first
                ' argument, 12 as the new value and the column's name as the third. A later
                ' row.NumCapi31 then passes whatever SetField left in the cell to GetFieldlong
                ' with False.
                Me.SetField(Me(dt760_110.NumCapi31Column), Value, dt760_110.NumCapi31Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi31](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi31Column), dt760_110.NumCapi31Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN31() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN31Column), dt760_110.NumCapiN31Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN31Column), Value, dt760_110.NumCapiN31Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Every overload passes bolNegative through unchanged, and no column has a default flag of
        ''' its own. A caller that needs True for a column must pass it on each read.
        ''' </summary>
        Public ReadOnly Property [NumCapiN31](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN31Column), dt760_110.NumCapiN31Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' All columns share one type, so a block copied from a neighbour compiles even if one
        ''' ...Column reference is left unchanged. The getter would then read one cell while the
        ''' setter writes another, with no error at build or run time.
        ''' </summary>
        Public Property NumCapi9() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi9Column), dt760_110.NumCapi9Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi9Column), Value, dt760_110.NumCapi9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi9](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi9Column), dt760_110.NumCapi9Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN9() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN9Column), dt760_110.NumCapiN9Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN9Column), Value, dt760_110.NumCapiN9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN9](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN9Column), dt760_110.NumCapiN9Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' The order of declaration interleaves plain and N columns (30, 8, 31, 9, 32, ...). It
        ''' affects neither reads nor writes, but keeping each pair together lets a missing accessor
        ''' stand out.
        ''' </summary>
        Public Property NumCapi32() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi32Column), dt760_110.NumCapi32Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' No range or sign check happens here. A negative Long such as -3 goes to SetField
                ' as it is, unlike the string codes in the other part of this class, which test
                ' their values against an allowed list.
                Me.SetField(Me(dt760_110.NumCapi32Column), Value, dt760_110.NumCapi32Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi32](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi32Column), dt760_110.NumCapi32Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN32() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN32Column), dt760_110.NumCapiN32Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Me(column) accepts only a column of this row's own table. A row from another
                ' table with the same column names throws ArgumentException here, before SetField
                ' runs.
                Me.SetField(Me(dt760_110.NumCapiN32Column), Value, dt760_110.NumCapiN32Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN32](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN32Column), dt760_110.NumCapiN32Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapi10() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi10Column), dt760_110.NumCapi10Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' Because Value is a Long, assigning Nothing in Visual Basic gives 0, not DBNull.
                ' These setters therefore cannot empty a count column.
                Me.SetField(Me(dt760_110.NumCapi10Column), Value, dt760_110.NumCapi10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi10](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi10Column), dt760_110.NumCapi10Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN10() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN10Column), dt760_110.NumCapiN10Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                ' The setter never compares old and new values. An assignment of the value already
                ' stored still calls SetField, which receives both values and makes any such
                ' comparison itself.
                Me.SetField(Me(dt760_110.NumCapiN10Column), Value, dt760_110.NumCapiN10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN10](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN10Column), dt760_110.NumCapiN10Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' These setters do not call BeginEdit or EndEdit. Each assignment reaches SetField on its
        ''' own, so setting several counts is not grouped into one edit here.
        ''' </summary>
        Public Property NumCapi33() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi33Column), dt760_110.NumCapi33Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi33Column), Value, dt760_110.NumCapi33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi33](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi33Column), dt760_110.NumCapi33Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN33() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN33Column), dt760_110.NumCapiN33Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN33Column), Value, dt760_110.NumCapiN33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN33](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN33Column), dt760_110.NumCapiN33Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapi11() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi11Column), dt760_110.NumCapi11Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi11Column), Value, dt760_110.NumCapi11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi11](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi11Column), dt760_110.NumCapi11Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN11() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN11Column), dt760_110.NumCapiN11Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN11Column), Value, dt760_110.NumCapiN11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN11](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN11Column), dt760_110.NumCapiN11Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' With Option Strict Off, a late-bound call such as obj.NumCapi34(True) picks one of the
        ''' two overloads at run time by the number of arguments. A call with none reaches the
        ''' read/write accessor.
        ''' </summary>
        Public Property NumCapi34() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi34Column), dt760_110.NumCapi34Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi34Column), Value, dt760_110.NumCapi34Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi34](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi34Column), dt760_110.NumCapi34Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN34() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN34Column), dt760_110.NumCapiN34Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN34Column), Value, dt760_110.NumCapiN34Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN34](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN34Column), dt760_110.NumCapiN34Column.ColumnName, bolNegative))
            End Get
        End Property
        ''' <summary>
        ''' NumCapi12 and NumCapiN12 close the series. A new count column is added with the same
        ''' three-accessor shape and its own ...Column member in the table.
        ''' </summary>
        Public Property NumCapi12() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi12Column), dt760_110.NumCapi12Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi12Column), Value, dt760_110.NumCapi12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapi12](ByVal bolNegative As Boolean) As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapi12Column), dt760_110.NumCapi12Column.ColumnName, bolNegative))
            End Get
        End Property
        Public Property NumCapiN12() As Long
            Get
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN12Column), dt760_110.NumCapiN12Column.ColumnName, False))
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN12Column), Value, dt760_110.NumCapiN12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [NumCapiN12](ByVal bolNegative As Boolean) As Long
            Get
                ' _760_110Row is Partial, so these properties join the string and amount accessors
                ' declared in ds760_110.9.vb. Declaring a property with the same name and
                ' parameters in both parts does not compile.
                Return (Me.GetFieldlong(Me(dt760_110.NumCapiN12Column), dt760_110.NumCapiN12Column.ColumnName, bolNegative))
            End Get
        End Property
    End Class

End Class
