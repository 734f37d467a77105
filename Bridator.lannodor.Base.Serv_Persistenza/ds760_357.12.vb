' Typed accessors over one row of the ds760_357 data set expose paired columns, each pair a string
' code (F55_VarDimCodNN) and a Long value (F55_VarDimValNN). Every getter reads the raw cell
' through the row indexer with a column object taken from dt760_357, then hands that cell and the
' column's name to a DataRowBase helper, GetFieldString or GetFieldlong, which does the
' conversion. Every setter passes the current cell, the new value and the column name to SetField,
' so all writes go through the base class. Each value column also has a read-only overload that
' forwards a caller-chosen Boolean to GetFieldlong.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase

    Partial Public Class _760_357Row
        Inherits DataRowBase

        ''' <summary>
        ''' Returns the suffix 05 code as a String. Handling of DBNull, conversion and defaults all
        ''' happen inside GetFieldString, so this getter adds no checks of its own.
        ''' </summary>
        Public Property F55_VarDimCod05() As String
            Get
                ' The same column object is used twice, once to index the row and once for its
                ' ColumnName. When copying this pattern, both uses must name the same column,
                ' because nothing here checks that they match.
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod05Column), Me.dt760_357.F55_VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the cell's current content first, then the new value, then the
                ' column name. The setter never assigns Me(column) directly, so any validation or
                ' change handling the base class applies to writes also applies here.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod05Column), value, Me.dt760_357.F55_VarDimCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numeric partner of F55_VarDimCod05. The two share only the suffix 05, and no code here
        ''' ties a code to its value or keeps them in step.
        ''' </summary>
        Public Property F55_VarDimVal05() As Long
            Get
                ' The parameterless getter always passes False. So F55_VarDimVal05 and
                ' F55_VarDimVal05(False) make the same GetFieldlong call with the same cell and
                ' name, and return the same Long.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal05Column), Me.dt760_357.F55_VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' All writes to this column go through this setter, since the Boolean overload
                ' below is ReadOnly. The Long is passed to SetField as is; with Option Strict Off,
                ' any conversion that SetField's signature needs is not checked at compile time.
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal05Column), value, Me.dt760_357.F55_VarDimVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has the same name and is told apart only by bridator Boolean argument. It reads
        ''' the same column as the parameterless form and differs only in passing the caller's flag
        ''' to the helper.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged as the third argument. Its effect on the
                ' returned Long is decided entirely inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal05Column), Me.dt760_357.F55_VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The suffixes in this class jump from 06 to 09, and later to 12, 21 and 24. Each property
        ''' is tied to its own named column on dt760_357, not to a position, so the gaps do not
        ''' shift anything.
        ''' </summary>
        Public Property F55_VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod06Column), Me.dt760_357.F55_VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Same write path as every other setter here: current cell, new value, then column
                ' name, all passed to SetField.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod06Column), value, Me.dt760_357.F55_VarDimCod06Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal06() As Long
            Get
                ' Reads the 06 value column with the flag fixed at False, like every parameterless
                ' Val getter.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal06Column), Me.dt760_357.F55_VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal06Column), value, Me.dt760_357.F55_VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need the flag-dependent reading of the 06 value use this overload. For
        ''' example, F55_VarDimVal06(True) calls GetFieldlong with the same cell as F55_VarDimVal06
        ''' but with True as the third argument.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal06Column), Me.dt760_357.F55_VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Adding a new pair such as this one needs a matching Column property on dt760_357 for
        ''' both the code and the value. It also needs all three accessors (code, value, value with
        ''' flag).
        ''' </summary>
        Public Property F55_VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod09Column), Me.dt760_357.F55_VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod09Column), value, Me.dt760_357.F55_VarDimCod09Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal09() As Long
            Get
                ' Changing the default flag here would change results for every caller that uses
                ' the parameterless form of F55_VarDimVal09.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal09Column), Me.dt760_357.F55_VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal09Column), value, Me.dt760_357.F55_VarDimVal09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal09Column), Me.dt760_357.F55_VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 12. Its getter and setter have the same shape as every other code
        ''' property in this class.
        ''' </summary>
        Public Property F55_VarDimCod12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod12Column), Me.dt760_357.F55_VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod12Column), value, Me.dt760_357.F55_VarDimCod12Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal12() As Long
            Get
                ' Reads through GetFieldlong, not GetFieldString, because the value columns are
                ' exposed as Long while the code columns are exposed as String.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal12Column), Me.dt760_357.F55_VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal12Column), value, Me.dt760_357.F55_VarDimVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal12Column), Me.dt760_357.F55_VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Within each suffix the members come in a fixed order: code property, value property,
        ''' then the read-only value overload. Keeping that order makes a missing member easy to
        ''' spot.
        ''' </summary>
        Public Property F55_VarDimCod13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod13Column), Me.dt760_357.F55_VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod13Column), value, Me.dt760_357.F55_VarDimCod13Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal13() As Long
            Get
                ' Reads the 13 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal13Column), Me.dt760_357.F55_VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal13Column), value, Me.dt760_357.F55_VarDimVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal13Column), Me.dt760_357.F55_VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessors for suffix 14 follow the shared template. Only the column names taken from
        ''' dt760_357 differ.
        ''' </summary>
        Public Property F55_VarDimCod14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod14Column), Me.dt760_357.F55_VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod14Column), value, Me.dt760_357.F55_VarDimCod14Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal14() As Long
            Get
                ' Reads the 14 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal14Column), Me.dt760_357.F55_VarDimVal14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal14Column), value, Me.dt760_357.F55_VarDimVal14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only because it takes a parameter, so it offers a second way to read the value. It
        ''' cannot set it.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal14Column), Me.dt760_357.F55_VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 15 code property reads and writes exactly like the other code properties.
        ''' </summary>
        Public Property F55_VarDimCod15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod15Column), Me.dt760_357.F55_VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod15Column), value, Me.dt760_357.F55_VarDimCod15Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal15() As Long
            Get
                ' Reads the 15 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal15Column), Me.dt760_357.F55_VarDimVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal15Column), value, Me.dt760_357.F55_VarDimVal15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal15Column), Me.dt760_357.F55_VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 16 code property follows the same template as the other code properties.
        ''' </summary>
        Public Property F55_VarDimCod16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod16Column), Me.dt760_357.F55_VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod16Column), value, Me.dt760_357.F55_VarDimCod16Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal16() As Long
            Get
                ' Reads the 16 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal16Column), Me.dt760_357.F55_VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal16Column), value, Me.dt760_357.F55_VarDimVal16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal16Column), Me.dt760_357.F55_VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 21 starts the higher-numbered group. Its accessors are identical in form to the
        ''' ones above.
        ''' </summary>
        Public Property F55_VarDimCod21() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod21Column), Me.dt760_357.F55_VarDimCod21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod21Column), value, Me.dt760_357.F55_VarDimCod21Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal21() As Long
            Get
                ' Reads the 21 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal21Column), Me.dt760_357.F55_VarDimVal21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal21Column), value, Me.dt760_357.F55_VarDimVal21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal21Column), Me.dt760_357.F55_VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 24 code property uses the same get and set path as every other code property.
        ''' </summary>
        Public Property F55_VarDimCod24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod24Column), Me.dt760_357.F55_VarDimCod24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod24Column), value, Me.dt760_357.F55_VarDimCod24Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal24() As Long
            Get
                ' Reads the 24 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal24Column), Me.dt760_357.F55_VarDimVal24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal24Column), value, Me.dt760_357.F55_VarDimVal24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal24Column), Me.dt760_357.F55_VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 25 code property follows the shared template.
        ''' </summary>
        Public Property F55_VarDimCod25() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod25Column), Me.dt760_357.F55_VarDimCod25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod25Column), value, Me.dt760_357.F55_VarDimCod25Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal25() As Long
            Get
                ' Reads the 25 value with the default False flag.
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal25Column), Me.dt760_357.F55_VarDimVal25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal25Column), value, Me.dt760_357.F55_VarDimVal25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal25Column), Me.dt760_357.F55_VarDimVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 26 code column is declared here without Val accessors beside it, so this class reads
        ''' and writes only the string for suffix 26.
        ''' </summary>
        Public Property F55_VarDimCod26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod26Column), Me.dt760_357.F55_VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes the 26 code through SetField, the same write path as every other setter
                ' in this class.
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod26Column), value, Me.dt760_357.F55_VarDimCod26Column.ColumnName)
            End Set
        End Property

    End Class

End Class
