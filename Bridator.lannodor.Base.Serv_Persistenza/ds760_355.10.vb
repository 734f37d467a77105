' Adds typed properties to the row class of the ds760_355 data set. Each property reads or writes
' one column of the row, in pairs that share a numeric suffix: a String code column and a Long
' value column. Every getter indexes the row with a column object from dt760_355 and passes the
' cell plus that column's ColumnName to a DataRowBase helper, GetFieldString or GetFieldlong.
' Every setter passes the new value and the same name to SetField. Each Long value has two
' overloads: a read/write property that always passes False as bolNegative, and a read-only one
' that forwards the caller's flag. No fields are declared here, so all data lives in the row's own
' cells.
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    Partial Public Class _760_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only Long view of the suffix-13 value column. The caller's bolNegative goes
        ''' unchanged to GetFieldlong, and that helper decides how the flag changes the result.
        ''' </summary>
        Public Overloads ReadOnly Property F31_VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is read through Me(column), and the same column's ColumnName is passed
                ' with it, so the value and the name the helper receives always come from one
                ' column object.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal13Column), dt760_355.F31_VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column for suffix 14. The getter and setter both address the cell by the DataColumn
        ''' object rather than by a name string, so the lookup does not depend on how the column is
        ''' spelled.
        ''' </summary>
        Public Overloads Property F31_VarAumCod14() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod14Column), dt760_355.F31_VarAumCod14Column.ColumnName)
            End Get
            Set
                ' Writing goes through SetField instead of assigning Me(column) directly, so every
                ' write on this row passes through the one DataRowBase helper that also receives
                ' the column name.
                SetField(Me(dt760_355.F31_VarAumCod14Column), value, dt760_355.F31_VarAumCod14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterless Long value for suffix 14. Its getter makes exactly the call the read-only
        ''' overload makes when given False, and only this form can be assigned.
        ''' </summary>
        Public Overloads Property F31_VarAumVal14() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal14Column), dt760_355.F31_VarAumVal14Column.ColumnName, False)
            End Get
            Set
                ' The Long is handed to SetField as it is. No setter takes bolNegative, so the
                ' flag affects reads only.
                SetField(Me(dt760_355.F31_VarAumVal14Column), value, dt760_355.F31_VarAumVal14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read as the property above, but with the caller's flag. Overloads lets both share
        ''' the name because their parameter lists differ: none versus one Boolean.
        ''' </summary>
        Public Overloads ReadOnly Property F31_VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal14Column), dt760_355.F31_VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 15 repeats the code/value/flagged-value triple. Each of the three names its
        ''' dt760_355 column by hand, so an edit to one must be checked against the other two.
        ''' </summary>
        Public Overloads Property F31_VarAumCod15() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod15Column), dt760_355.F31_VarAumCod15Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod15Column), value, dt760_355.F31_VarAumCod15Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal15() As Long
            Get
                ' Example: F31_VarAumVal15 and F31_VarAumVal15(False) make the identical
                ' GetFieldlong call, so they agree for any content of the cell.
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal15Column), dt760_355.F31_VarAumVal15Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal15Column), value, dt760_355.F31_VarAumVal15Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal15Column), dt760_355.F31_VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 16 triple. If a getter and setter pointed at different columns, a value written
        ''' here would read back from another cell, so both accessors must name the same column
        ''' member.
        ''' </summary>
        Public Overloads Property F31_VarAumCod16() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod16Column), dt760_355.F31_VarAumCod16Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod16Column), value, dt760_355.F31_VarAumCod16Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal16() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal16Column), dt760_355.F31_VarAumVal16Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal16Column), value, dt760_355.F31_VarAumVal16Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal16Column), dt760_355.F31_VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 17 triple. The code column goes through GetFieldString and returns String, and
        ''' the value column goes through GetFieldlong and returns Long, so the two helpers cannot
        ''' be swapped without changing the property type.
        ''' </summary>
        Public Overloads Property F31_VarAumCod17() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod17Column), dt760_355.F31_VarAumCod17Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod17Column), value, dt760_355.F31_VarAumCod17Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal17() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal17Column), dt760_355.F31_VarAumVal17Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal17Column), value, dt760_355.F31_VarAumVal17Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal17Column), dt760_355.F31_VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 18 triple. Adding a suffix needs a matching column member on dt760_355, because
        ''' each property names that member directly instead of looking a column up at run time.
        ''' </summary>
        Public Overloads Property F31_VarAumCod18() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod18Column), dt760_355.F31_VarAumCod18Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod18Column), value, dt760_355.F31_VarAumCod18Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal18() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal18Column), dt760_355.F31_VarAumVal18Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal18Column), value, dt760_355.F31_VarAumVal18Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal18Column), dt760_355.F31_VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 24 triple. The DataRow indexer throws when given a column from another table, so
        ''' the dt760_355 column objects must belong to the table that owns this row.
        ''' </summary>
        Public Overloads Property F31_VarAumCod24() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod24Column), dt760_355.F31_VarAumCod24Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod24Column), value, dt760_355.F31_VarAumCod24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is fixed at False here, so callers that need the other treatment must use the
        ''' one-argument overload, which is read-only.
        ''' </summary>
        Public Overloads Property F31_VarAumVal24() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal24Column), dt760_355.F31_VarAumVal24Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal24Column), value, dt760_355.F31_VarAumVal24Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal24Column), dt760_355.F31_VarAumVal24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 25 triple, built the same way. Both accessors use dt760_355.F31_VarAumCod25Column
        ''' for the cell and for the name.
        ''' </summary>
        Public Overloads Property F31_VarAumCod25() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod25Column), dt760_355.F31_VarAumCod25Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod25Column), value, dt760_355.F31_VarAumCod25Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal25() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal25Column), dt760_355.F31_VarAumVal25Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal25Column), value, dt760_355.F31_VarAumVal25Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal25Column), dt760_355.F31_VarAumVal25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 29 triple. Reads and writes pass through DataRowBase helpers rather than raw
        ''' casts, so how an empty or null cell comes back is decided by GetFieldString and
        ''' GetFieldlong, not here.
        ''' </summary>
        Public Overloads Property F31_VarAumCod29() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod29Column), dt760_355.F31_VarAumCod29Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod29Column), value, dt760_355.F31_VarAumCod29Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal29() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal29Column), dt760_355.F31_VarAumVal29Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal29Column), value, dt760_355.F31_VarAumVal29Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal29Column), dt760_355.F31_VarAumVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 30 triple. As in the others, the setter passes the ColumnName alongside the value
        ''' so SetField knows which column is being written.
        ''' </summary>
        Public Overloads Property F31_VarAumCod30() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod30Column), dt760_355.F31_VarAumCod30Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod30Column), value, dt760_355.F31_VarAumCod30Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal30() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal30Column), dt760_355.F31_VarAumVal30Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal30Column), value, dt760_355.F31_VarAumVal30Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal30(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal30Column), dt760_355.F31_VarAumVal30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 31 triple. The code, the value and the flagged value all resolve to the two
        ''' columns F31_VarAumCod31Column and F31_VarAumVal31Column.
        ''' </summary>
        Public Overloads Property F31_VarAumCod31() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod31Column), dt760_355.F31_VarAumCod31Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod31Column), value, dt760_355.F31_VarAumCod31Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal31() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal31Column), dt760_355.F31_VarAumVal31Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal31Column), value, dt760_355.F31_VarAumVal31Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property F31_VarAumVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal31Column), dt760_355.F31_VarAumVal31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 32 triple, the last pair in this part of the row class.
        ''' </summary>
        Public Overloads Property F31_VarAumCod32() As String
            Get
                Return GetFieldString(Me(dt760_355.F31_VarAumCod32Column), dt760_355.F31_VarAumCod32Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumCod32Column), value, dt760_355.F31_VarAumCod32Column.ColumnName)
            End Set
        End Property

        Public Overloads Property F31_VarAumVal32() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal32Column), dt760_355.F31_VarAumVal32Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_355.F31_VarAumVal32Column), value, dt760_355.F31_VarAumVal32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Final flagged read. As with every other suffix, it shares its column with the read/write
        ''' F31_VarAumVal32 above, so a value set there is what this overload reads with the
        ''' caller's flag applied by GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property F31_VarAumVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F31_VarAumVal32Column), dt760_355.F31_VarAumVal32Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
