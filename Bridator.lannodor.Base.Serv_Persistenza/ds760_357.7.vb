' Provides typed access to the cells of one row of the table described by dt760_357, as a partial
' row class nested inside the partial dataset ds760_357. Code columns (Cod) are exposed as String
' and value columns (Val) as Long, in numbered pairs 04–07, 10 and 13–18, followed by a lone
' Cod27. Each getter reads the cell through the DataRow indexer, using the column object from
' dt760_357. It then hands that raw value and the column's name to a DataRowBase helper,
' GetFieldString or GetFieldlong, which produces the typed result. Each setter passes the current
' cell value, the new value and the column name to SetField, so reads and writes both go through
' the base class and no state is kept here beyond the row's own cells. Option Strict Off allows
' implicit narrowing and late binding in this file, so a mismatch between a helper's return type
' and a property's type shows up at run time rather than at build.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase

    Partial Public Class _760_357Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter passes the cell's boxed content to GetFieldString, which is DBNull.Value when
        ''' the cell holds no value. Turning that content into a String is left entirely to the
        ''' helper.
        ''' </summary>
        Public Property F31_VarAumCod04() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod04Column), dt760_357.F31_VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The indexer is evaluated before SetField runs, so the helper receives the value
                ' held before this assignment alongside the new one. For example, setting "A" over
                ' a cell holding "B" calls SetField with "B", "A" and the column name.
                Me.SetField(Me(dt760_357.F31_VarAumCod04Column), Value, dt760_357.F31_VarAumCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This value column is paired with Cod04 by number. Unlike the read-only overload below,
        ''' this parameterless form is the only one with a setter, so every write to a Val column
        ''' goes through it.
        ''' </summary>
        Public Property F31_VarAumVal04() As Long
            Get
                ' The hard-coded False is the only difference from the overload's getter. Because
                ' of this, row.F31_VarAumVal04 and row.F31_VarAumVal04(False) read the same cell
                ' with identical arguments.
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal04Column), dt760_357.F31_VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value arrives already typed as Long, so a caller's value outside Long's range,
                ' such as a Decimal above 9,223,372,036,854,775,807, fails in the caller's
                ' conversion before SetField is reached.
                Me.SetField(Me(dt760_357.F31_VarAumVal04Column), Value, dt760_357.F31_VarAumVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a read-only overload that differs only by bridator Boolean argument. Calling
        ''' F31_VarAumVal04 with no argument binds to the read/write property above, which always
        ''' passes False. This one hands the caller's bolNegative flag to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads look up the same column object. A change to how Val04 is read
                ' must therefore be made in both getters, or the two forms will disagree.
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal04Column), dt760_357.F31_VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod05 through Cod07 repeat the Cod04 pattern with only the column reference changed.
        ''' Each accessor names its column three times (indexer, column object, ColumnName), and all
        ''' three must match, or a getter will read one column while reporting another's name.
        ''' </summary>
        Public Property F31_VarAumCod05() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod05Column), dt760_357.F31_VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod05Column), Value, dt760_357.F31_VarAumCod05Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal05() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal05Column), dt760_357.F31_VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal05Column), Value, dt760_357.F31_VarAumVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only partner of Val05 splits the same way as the Val04 pair:
        ''' row.F31_VarAumVal05(True) passes True to GetFieldlong, while the property form above
        ''' always passes False.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal05Column), dt760_357.F31_VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod06() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod06Column), dt760_357.F31_VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod06Column), Value, dt760_357.F31_VarAumCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Val06 has the same read/write and read-only pair as Val04, with only the column
        ''' reference changed.
        ''' </summary>
        Public Property F31_VarAumVal06() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal06Column), dt760_357.F31_VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal06Column), Value, dt760_357.F31_VarAumVal06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal06Column), dt760_357.F31_VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod07() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod07Column), dt760_357.F31_VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod07Column), Value, dt760_357.F31_VarAumCod07Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal07() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal07Column), dt760_357.F31_VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal07Column), Value, dt760_357.F31_VarAumVal07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal07Column), dt760_357.F31_VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Numbering jumps from 07 to 10 here and later from 18 to 27. Numbers 08, 09, 11, 12 and
        ''' 19 to 26 have no accessors here.
        ''' </summary>
        Public Property F31_VarAumCod10() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod10Column), dt760_357.F31_VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod10Column), Value, dt760_357.F31_VarAumCod10Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal10Column), dt760_357.F31_VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no flag counterpart. Whatever sign handling GetFieldlong applies
                ' on read, SetField receives the Long exactly as the caller supplied it.
                Me.SetField(Me(dt760_357.F31_VarAumVal10Column), Value, dt760_357.F31_VarAumVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal10Column), dt760_357.F31_VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod13() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod13Column), dt760_357.F31_VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod13Column), Value, dt760_357.F31_VarAumCod13Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal13() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal13Column), dt760_357.F31_VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal13Column), Value, dt760_357.F31_VarAumVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through unchanged, so row.F31_VarAumVal13(False) equals
                ' row.F31_VarAumVal13. Any difference between the two forms comes only from how
                ' GetFieldlong treats True.
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal13Column), dt760_357.F31_VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod14() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod14Column), dt760_357.F31_VarAumCod14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod14Column), Value, dt760_357.F31_VarAumCod14Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal14() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal14Column), dt760_357.F31_VarAumVal14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal14Column), Value, dt760_357.F31_VarAumVal14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal14Column), dt760_357.F31_VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod15 through Cod18 continue the consecutive block started at Cod13; each is a String
        ''' accessor over its own column.
        ''' </summary>
        Public Property F31_VarAumCod15() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod15Column), dt760_357.F31_VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod15Column), Value, dt760_357.F31_VarAumCod15Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal15() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal15Column), dt760_357.F31_VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal15Column), Value, dt760_357.F31_VarAumVal15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal15Column), dt760_357.F31_VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod16() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod16Column), dt760_357.F31_VarAumCod16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod16Column), Value, dt760_357.F31_VarAumCod16Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal16() As Long
            Get
                ' The getter re-reads the cell on every call and the row class keeps no copy.
                ' Edits made straight through the indexer are therefore seen on the next read.
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal16Column), dt760_357.F31_VarAumVal16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal16Column), Value, dt760_357.F31_VarAumVal16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal16Column), dt760_357.F31_VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod17() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod17Column), dt760_357.F31_VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod17Column), Value, dt760_357.F31_VarAumCod17Column.ColumnName)
            End Set
        End Property

        Public Property F31_VarAumVal17() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal17Column), dt760_357.F31_VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal17Column), Value, dt760_357.F31_VarAumVal17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal17Column), dt760_357.F31_VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31_VarAumCod18() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod18Column), dt760_357.F31_VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_357.F31_VarAumCod18Column), Value, dt760_357.F31_VarAumCod18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Val18 is the last value column declared here, and no Val27 accompanies the Cod27
        ''' accessor below.
        ''' </summary>
        Public Property F31_VarAumVal18() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal18Column), dt760_357.F31_VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_357.F31_VarAumVal18Column), Value, dt760_357.F31_VarAumVal18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31_VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_357.F31_VarAumVal18Column), dt760_357.F31_VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last accessor in the class and the only Cod without a Val partner. It
        ''' follows the same read and write path as the other code columns.
        ''' </summary>
        Public Property F31_VarAumCod27() As String
            Get
                Return Me.GetFieldString(Me(dt760_357.F31_VarAumCod27Column), dt760_357.F31_VarAumCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As in every setter here, the write goes through SetField rather than assigning
                ' the indexer directly, so whatever SetField does on each write applies to Cod27
                ' as well.
                Me.SetField(Me(dt760_357.F31_VarAumCod27Column), Value, dt760_357.F31_VarAumCod27Column.ColumnName)
            End Set
        End Property

    End Class

End Class
