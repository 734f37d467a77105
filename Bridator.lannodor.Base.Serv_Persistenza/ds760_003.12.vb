' Gives typed access to the cells of a ds760_003 row, where each numbered entry pairs a String
' code column with a Long amount column. Every getter reads the raw cell through the row's default
' indexer and passes it, together with that same column's ColumnName, to the inherited
' GetFieldString or GetFieldlong helper. Every setter passes the cell, the new value and that name
' to SetField. Entries 07 to 17 expose their amount through two overloads on one column: a
' parameterless read/write property that always passes False, and a read-only one that forwards
' the caller's flag. The accessors hold no state of their own beyond the row's cells.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload. The flag goes straight to GetFieldlong, where True asks for the
        ''' amount with bridator sign reversed; for example, a stored 150 reads as -150 and False reads
        ''' it as 150. The flag only affects the returned value.
        ''' </summary>
        Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed through unchanged. This signature has no Set block,
                ' so assigning through VarAumVal06 with an argument does not compile.
                Return GetFieldlong(Me(dt760_003.VarAumVal06Column), dt760_003.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod07() As String
            Get
                ' Me(column) returns the cell as a plain Object. Converting it to String is left
                ' to GetFieldString, which gets the column name as a separate second argument.
                Return GetFieldString(Me(dt760_003.VarAumCod07Column), dt760_003.VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField takes its arguments as cell, value, name, while the getters take cell,
                ' name. Keep that order when adding an entry, because swapping value and name in a
                ' String setter still compiles.
                SetField(Me(dt760_003.VarAumCod07Column), value, dt760_003.VarAumCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterless amount accessor. Bridator getter does the same read as VarAumVal07(False), so
        ''' both return the amount with bridator stored sign. It is the only way to write the amount,
        ''' since the flagged overload has no setter.
        ''' </summary>
        Public Property VarAumVal07() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal07Column), dt760_003.VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No flag reaches SetField, so a write applies no counterpart to whatever
                ' GetFieldlong does when the flag is True. Write back only values that were read
                ' with False or through the parameterless getter.
                SetField(Me(dt760_003.VarAumVal07Column), value, dt760_003.VarAumVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells the two VarAumVal07 properties apart by their parameter list. row.VarAumVal07
        ''' binds to the read/write one above, and row.VarAumVal07(True) binds to this read-only
        ''' one.
        ''' </summary>
        Public ReadOnly Property VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads name the same column and ColumnName, so they read the same cell
                ' and differ only in the flag.
                Return GetFieldlong(Me(dt760_003.VarAumVal07Column), dt760_003.VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing rule as entry 07. Renaming or renumbering a column means updating both the
        ''' column reference and bridator ColumnName in every accessor of the entry.
        ''' </summary>
        Public Property VarAumCod08() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod08Column), dt760_003.VarAumCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod08Column), value, dt760_003.VarAumCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning here writes the one cell that both VarAumVal08 getters read.
        ''' </summary>
        Public Property VarAumVal08() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal08Column), dt760_003.VarAumVal08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal08Column), value, dt760_003.VarAumVal08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal08Column), dt760_003.VarAumVal08Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod and Val are separate Column objects on dt760_003, and each accessor must name its
        ''' own. Pointing a getter at the wrong entry's column would still compile and would quietly
        ''' read the wrong field.
        ''' </summary>
        Public Property VarAumCod09() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod09Column), dt760_003.VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod09Column), value, dt760_003.VarAumCod09Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal09() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal09Column), dt760_003.VarAumVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal09Column), value, dt760_003.VarAumVal09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal09Column), dt760_003.VarAumVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The String is handed to SetField exactly as given, including Nothing or an empty string.
        ''' What ends up stored for those values is decided inside SetField.
        ''' </summary>
        Public Property VarAumCod10() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod10Column), dt760_003.VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod10Column), value, dt760_003.VarAumCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The entry number must agree across the property name, the column and ColumnName. Copying
        ''' the 09 block to make 10 means changing all ten column references spread over its three
        ''' properties.
        ''' </summary>
        Public Property VarAumVal10() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal10Column), dt760_003.VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal10Column), value, dt760_003.VarAumVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal10Column), dt760_003.VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod11() As String
            Get
                ' The cell is looked up by its DataColumn object, not by name, which skips a
                ' search by name. The DataRow indexer throws if that column does not belong to
                ' this row's table.
                Return GetFieldString(Me(dt760_003.VarAumCod11Column), dt760_003.VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod11Column), value, dt760_003.VarAumCod11Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal11() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal11Column), dt760_003.VarAumVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal11Column), value, dt760_003.VarAumVal11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing a computed Boolean here lets one call site choose the reading at run time,
        ''' instead of choosing between the two overloads in code.
        ''' </summary>
        Public ReadOnly Property VarAumVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal11Column), dt760_003.VarAumVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod12() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod12Column), dt760_003.VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod12Column), value, dt760_003.VarAumCod12Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal12() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal12Column), dt760_003.VarAumVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This accessor does no range check or clamp. Any Long value, including negatives
                ' and the type's limits, is forwarded to SetField as it is.
                SetField(Me(dt760_003.VarAumVal12Column), value, dt760_003.VarAumVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal12Column), dt760_003.VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod13() As String
            Get
                ' Whatever GetFieldString returns for an empty or DBNull cell is passed straight
                ' back to the caller. Null handling for the code is therefore decided there, not
                ' here.
                Return GetFieldString(Me(dt760_003.VarAumCod13Column), dt760_003.VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod13Column), value, dt760_003.VarAumCod13Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal13() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal13Column), dt760_003.VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal13Column), value, dt760_003.VarAumVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal13Column), dt760_003.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod14() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod14Column), dt760_003.VarAumCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod14Column), value, dt760_003.VarAumCod14Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal14() As Long
            Get
                ' As with the other parameterless amount getters, the flag is fixed to False. Code
                ' that needs the other reading must call the overload with True explicitly.
                Return GetFieldlong(Me(dt760_003.VarAumVal14Column), dt760_003.VarAumVal14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal14Column), value, dt760_003.VarAumVal14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal14Column), dt760_003.VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod15() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod15Column), dt760_003.VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod15Column), value, dt760_003.VarAumCod15Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal15() As Long
            Get
                ' Reading through the row indexer on every call means the getter reflects the
                ' cell's current content. Nothing is cached between reads.
                Return GetFieldlong(Me(dt760_003.VarAumVal15Column), dt760_003.VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal15Column), value, dt760_003.VarAumVal15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal15Column), dt760_003.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod16() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod16Column), dt760_003.VarAumCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod16Column), value, dt760_003.VarAumCod16Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal16() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal16Column), dt760_003.VarAumVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal16Column), value, dt760_003.VarAumVal16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is consulted on each call, so reading the same row with True and then
                ' with False gives two independently computed results from the same cell.
                Return GetFieldlong(Me(dt760_003.VarAumVal16Column), dt760_003.VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod17() As String
            Get
                Return GetFieldString(Me(dt760_003.VarAumCod17Column), dt760_003.VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod17Column), value, dt760_003.VarAumCod17Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal17() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal17Column), dt760_003.VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_003.VarAumVal17Column), value, dt760_003.VarAumVal17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only readable: the parameterless VarAumVal17 above is what accepts new values for this
        ''' column.
        ''' </summary>
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarAumVal17Column), dt760_003.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod18() As String
            Get
                ' This is the last accessor of the row class. It follows the same String pattern
                ' as the other code entries and reads and writes only VarAumCod18Column.
                Return GetFieldString(Me(dt760_003.VarAumCod18Column), dt760_003.VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_003.VarAumCod18Column), value, dt760_003.VarAumCod18Column.ColumnName)
            End Set
        End Property

    End Class

End Class
