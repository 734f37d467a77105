' Extends the typed dataset ds760_172 with a row class that exposes eighteen Long columns of the
' dt760_172 table, one for each code from Cod28 to Cod59. Each code gets a read/write property and
' a read-only overload that takes a Boolean. Both read the cell through the row indexer, keyed by
' the column object, and pass it with the column's name to GetFieldlong from DataRowBase. Writes
' go through SetField with the current cell value, the new value and the name, so whatever
' conversion or null handling applies happens in the base class, not here. The properties share no
' state beyond the row itself and need no particular call order.
Partial Public Class ds760_172
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_172Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The same accessor pattern repeats for every code below. The getter hands the current
        ''' cell value and the column name to GetFieldlong. The setter hands the current value, the
        ''' new value and the name to SetField, so the base class receives both the old and the new
        ''' value.
        ''' </summary>
        Public Property Tot_S1_Cod28() As Long
            Get
                ' Me(column) uses the DataRow indexer keyed by a DataColumn, so the lookup does
                ' not depend on the column's ordinal position. When the cell is null the indexer
                ' yields DBNull.Value, and turning that into a Long is left entirely to
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod28Column), dt760_172.Tot_S1_Cod28Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is evaluated before SetField runs, so it carries the value
                ' stored before this assignment, not the new one.
                Me.SetField(Me(dt760_172.Tot_S1_Cod28Column), Value, dt760_172.Tot_S1_Cod28Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks an overload by bridator parameter list. Tot_S1_Cod28(True) and Tot_S1_Cod28(False)
        ''' reach this read-only form, while Tot_S1_Cod28 with no argument reaches the read/write
        ''' one. Both read the same cell, so a value stored above is what this form reads, and the
        ''' flag goes to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod28Column), dt760_172.Tot_S1_Cod28Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code 34 copies the layout of code 28 exactly. No shared helper builds these pairs, so a
        ''' change to the accessor pattern must be repeated by hand in all eighteen of them.
        ''' </summary>
        Public Property Tot_S1_Cod34() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod34Column), dt760_172.Tot_S1_Cod34Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Every setter takes a Long. A value outside the Long range therefore fails when
                ' the caller's value is converted, before SetField is ever reached.
                Me.SetField(Me(dt760_172.Tot_S1_Cod34Column), Value, dt760_172.Tot_S1_Cod34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every Boolean overload here, this passes the flag straight through and applies no
        ''' sign handling of bridator own.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod34Column), dt760_172.Tot_S1_Cod34Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod38() As Long
            Get
                ' The property names its column through the matching Column member of dt760_172.
                ' Adding a code therefore needs both that column member and a property pair here,
                ' with the names matching.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod38Column), dt760_172.Tot_S1_Cod38Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod38Column), Value, dt760_172.Tot_S1_Cod38Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, an assignment such as Tot_S1_Cod38(True) = x does not
        ''' compile. All writes have to go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod38Column), dt760_172.Tot_S1_Cod38Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod41() As Long
            Get
                ' GetFieldlong always receives the column's ColumnName rather than a literal
                ' string. Renaming the column in the table definition therefore keeps these calls
                ' consistent without any edits here.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod41Column), dt760_172.Tot_S1_Cod41Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod41Column), Value, dt760_172.Tot_S1_Cod41Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod41Column), dt760_172.Tot_S1_Cod41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod42() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod42Column), dt760_172.Tot_S1_Cod42Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The column object and the name passed to SetField both come from the same
                ' dt760_172 member, so the two arguments cannot refer to different columns.
                Me.SetField(Me(dt760_172.Tot_S1_Cod42Column), Value, dt760_172.Tot_S1_Cod42Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod42Column), dt760_172.Tot_S1_Cod42Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod43() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod43Column), dt760_172.Tot_S1_Cod43Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod43Column), Value, dt760_172.Tot_S1_Cod43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod43Column), dt760_172.Tot_S1_Cod43Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod44() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod44Column), dt760_172.Tot_S1_Cod44Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod44Column), Value, dt760_172.Tot_S1_Cod44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod44Column), dt760_172.Tot_S1_Cod44Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod45() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod45Column), dt760_172.Tot_S1_Cod45Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod45Column), Value, dt760_172.Tot_S1_Cod45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod45(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod45Column), dt760_172.Tot_S1_Cod45Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod48() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod48Column), dt760_172.Tot_S1_Cod48Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod48Column), Value, dt760_172.Tot_S1_Cod48Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Tot_S1_Cod48(False) and plain Tot_S1_Cod48 are different calls. The first uses
        ''' GetFieldlong's three-argument form with an explicit False, while the second uses the
        ''' two-argument form. Whether they return the same number depends on GetFieldlong, not on
        ''' this class.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod48(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod48Column), dt760_172.Tot_S1_Cod48Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod49() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod49Column), dt760_172.Tot_S1_Cod49Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod49Column), Value, dt760_172.Tot_S1_Cod49Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod49(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod49Column), dt760_172.Tot_S1_Cod49Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod50() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod50Column), dt760_172.Tot_S1_Cod50Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod50Column), Value, dt760_172.Tot_S1_Cod50Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod50(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod50Column), dt760_172.Tot_S1_Cod50Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod51() As Long
            Get
                ' Reading a property twice without an assignment in between goes to the same cell
                ' both times. Any difference between the two results could only come from
                ' GetFieldlong or from another writer to the row.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod51Column), dt760_172.Tot_S1_Cod51Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod51Column), Value, dt760_172.Tot_S1_Cod51Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod51(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod51Column), dt760_172.Tot_S1_Cod51Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod53() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod53Column), dt760_172.Tot_S1_Cod53Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Assigning the value the cell already holds still calls SetField. No equality
                ' check is made here before writing.
                Me.SetField(Me(dt760_172.Tot_S1_Cod53Column), Value, dt760_172.Tot_S1_Cod53Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod53(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod53Column), dt760_172.Tot_S1_Cod53Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod54() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod54Column), dt760_172.Tot_S1_Cod54Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod54Column), Value, dt760_172.Tot_S1_Cod54Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod54(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod54Column), dt760_172.Tot_S1_Cod54Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod55() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod55Column), dt760_172.Tot_S1_Cod55Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod55Column), Value, dt760_172.Tot_S1_Cod55Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod55(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod55Column), dt760_172.Tot_S1_Cod55Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The codes are not consecutive, so a total cannot be reached by looping over a numeric
        ''' range. Each property names bridator own column.
        ''' </summary>
        Public Property Tot_S1_Cod57() As Long
            Get
                ' Code 57 follows a gap after code 55. Apart from the column it names, its getter
                ' is identical to the one for code 28.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod57Column), dt760_172.Tot_S1_Cod57Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod57Column), Value, dt760_172.Tot_S1_Cod57Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod57(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean reaches GetFieldlong as the third argument, after the cell value and
                ' the name. This order is the same in every read-only overload of this class.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod57Column), dt760_172.Tot_S1_Cod57Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Tot_S1_Cod58() As Long
            Get
                ' With the parameterless form, code that reads Tot_S1_Cod58 always gets the
                ' two-argument GetFieldlong result, never the Boolean variant.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod58Column), dt760_172.Tot_S1_Cod58Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod58Column), Value, dt760_172.Tot_S1_Cod58Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod58Column), dt760_172.Tot_S1_Cod58Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code 59 is the last accessor pair in this row class. A new code added after it follows
        ''' the same pair of property declarations.
        ''' </summary>
        Public Property Tot_S1_Cod59() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod59Column), dt760_172.Tot_S1_Cod59Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_172.Tot_S1_Cod59Column), Value, dt760_172.Tot_S1_Cod59Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_Cod59(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading through either overload leaves the row unchanged, since only the setters
                ' call SetField.
                Return Me.GetFieldlong(Me(dt760_172.Tot_S1_Cod59Column), dt760_172.Tot_S1_Cod59Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
