Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_168
    Inherits DataSetBase

    Partial Public Class _760_168Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each field comes as a pair under one overloaded name: this read-write property, which
        ''' always reads with the negative flag set to False, and a read-only overload that takes
        ''' the flag. When adding a field, add both members and point them at the same column.
        ''' </summary>
        Public Overloads Property GN36c2() As Long
            Get
                ' The cell value and the column name are passed separately, so both must come from
                ' the same column object; mixing them would make the helper handle one field's
                ' value under another field's name.
                Return GetFieldlong(Me(dt760_168.GN36c2Column), dt760_168.GN36c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no flag, and Value is handed to SetField with bridator sign as given.
                ' The property is typed Long and Option Strict is Off, so a caller passing a
                ' Double is converted implicitly with banker's rounding: 1234.5 becomes 1234,
                ' 1235.5 becomes 1236 and 1234.6 becomes 1235. No cents survive.
                SetField(Me(dt760_168.GN36c2Column), Value, dt760_168.GN36c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only because the flag only changes how the value is returned.
        ''' Writes for this field always go through the parameterless GN36c2.
        ''' </summary>
        Public Overloads ReadOnly Property GN36c2(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged, so GN36c2(False) reads exactly like GN36c2.
                Return GetFieldlong(Me(dt760_168.GN36c2Column), dt760_168.GN36c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN37c1
        '
        Public Overloads Property GN37c1() As Long
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn, so it reads the row's
                ' default-version value for GN37c1 straight from the column object. If that column
                ' belongs to a different table, ADO.NET throws ArgumentException before
                ' GetFieldlong is reached.
                Return GetFieldlong(Me(dt760_168.GN37c1Column), dt760_168.GN37c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Arguments are evaluated left to right. SetField therefore gets the cell's
                ' content as it stands before this write as its first argument, the new Value
                ' second and the column name third.
                SetField(Me(dt760_168.GN37c1Column), Value, dt760_168.GN37c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two GN37c1 members by their parameter lists. row.GN37c1 binds to
        ''' the read-write property and row.GN37c1(True) binds to this one. An assignment to
        ''' row.GN37c1(True) does not compile because this overload is ReadOnly.
        ''' </summary>
        Public Overloads ReadOnly Property GN37c1(ByVal bolNegative As Boolean) As Long
            Get
                ' With Option Strict Off the Boolean parameter accepts other types through
                ' implicit conversion. GN37c1(0) passes False and reads like the parameterless
                ' form, while GN37c1(1) or GN37c1(-1) pass True.
                Return GetFieldlong(Me(dt760_168.GN37c1Column), dt760_168.GN37c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN37c2
        '
        Public Overloads Property GN37c2() As Long
            Get
                ' On a row whose RowState is Deleted, there is no current version for Me(column)
                ' to read, so ADO.NET raises DeletedRowInaccessibleException. Every getter in this
                ' class therefore fails on deleted rows before GetFieldlong runs.
                Return GetFieldlong(Me(dt760_168.GN37c2Column), dt760_168.GN37c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The old value is read through Me(column) as an argument here too. Assigning
                ' GN37c2 on a deleted row therefore throws while the arguments are being
                ' evaluated, before SetField is called.
                SetField(Me(dt760_168.GN37c2Column), Value, dt760_168.GN37c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN37c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged getter and the parameterless one read the same cell and differ only
                ' in the third argument. A change to how this field is read has to be made in both
                ' places.
                Return GetFieldlong(Me(dt760_168.GN37c2Column), dt760_168.GN37c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' S113
        '
        Public Overloads Property S113() As Long
            Get
                ' S113 is a 64-bit Long, so the values that pass through these accessors range
                ' from -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807.
                Return GetFieldlong(Me(dt760_168.S113Column), dt760_168.S113Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Conversion to Long happens at the call site, before this setter runs. Under
                ' Option Strict Off, assigning a Double such as 1E+19 raises OverflowException in
                ' the caller, and SetField is never called.
                SetField(Me(dt760_168.S113Column), Value, dt760_168.S113Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S113(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) returns Object, and for an empty cell it yields DBNull.Value. That
                ' value is handed to GetFieldlong unchanged, so how a missing S113 is read depends
                ' entirely on that helper.
                Return GetFieldlong(Me(dt760_168.S113Column), dt760_168.S113Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' S166c1
        '
        Public Overloads Property S166c1() As Long
            Get
                ' S166c1, S166c2 and S166c3 are three separate columns. Each block names its own
                ' suffix in six column references: two in the getter, two in the setter and two in
                ' the flagged getter. A copied block needs all six changed.
                Return GetFieldlong(Me(dt760_168.S166c1Column), dt760_168.S166c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A String assigned here is converted implicitly under Option Strict Off. For
                ' example, "250" becomes 250, while "abc" throws InvalidCastException in the
                ' caller before SetField runs.
                SetField(Me(dt760_168.S166c1Column), Value, dt760_168.S166c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S166c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.S166c1Column), dt760_168.S166c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' S166c2
        '
        Public Overloads Property S166c2() As Long
            Get
                Return GetFieldlong(Me(dt760_168.S166c2Column), dt760_168.S166c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter hands SetField only its own column and name. Assigning S166c2 passes
                ' nothing about S166c1 or S166c3, so callers that want the three columns to agree
                ' must assign each one.
                SetField(Me(dt760_168.S166c2Column), Value, dt760_168.S166c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S166c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.S166c2Column), dt760_168.S166c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' S166c3
        '
        Public Overloads Property S166c3() As Long
            Get
                Return GetFieldlong(Me(dt760_168.S166c3Column), dt760_168.S166c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.S166c3Column), Value, dt760_168.S166c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S166c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.S166c3Column), dt760_168.S166c3Column.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1_DaRF73_Ires
        '
        Public Overloads Property GN1_DaRF73_Ires() As Long
            Get
                ' GN1_DaRF73_Ires and GN1_DaRF_Ires are separate columns whose names differ only
                ' by "73". When copying a block, check that the getter, the setter and the flagged
                ' getter all name the same column.
                Return GetFieldlong(Me(dt760_168.GN1_DaRF73_IresColumn), dt760_168.GN1_DaRF73_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter here, this one reads the cell through Me(column) for the first
                ' argument. A typo in only one of the two references would pass one column's old
                ' value under another column's name.
                SetField(Me(dt760_168.GN1_DaRF73_IresColumn), Value, dt760_168.GN1_DaRF73_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1_DaRF73_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1_DaRF73_IresColumn), dt760_168.GN1_DaRF73_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1_DaRF_Ires
        '
        Public Overloads Property GN1_DaRF_Ires() As Long
            Get
                ' GN1_DaRF_Ires and GN2_DaRF_Ires differ only in the digit after GN and follow the
                ' same three-member layout. When searching for or renaming one, the digit has to
                ' match exactly.
                Return GetFieldlong(Me(dt760_168.GN1_DaRF_IresColumn), dt760_168.GN1_DaRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1_DaRF_IresColumn), Value, dt760_168.GN1_DaRF_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1_DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1_DaRF_IresColumn), dt760_168.GN1_DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1_DaRN_Ires
        '
        Public Overloads Property GN1_DaRN_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1_DaRN_IresColumn), dt760_168.GN1_DaRN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object is taken from dt760_168 on each access rather than held in the
                ' row. Each call therefore uses whatever column that member returns at the time of
                ' the call.
                SetField(Me(dt760_168.GN1_DaRN_IresColumn), Value, dt760_168.GN1_DaRN_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1_DaRN_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1_DaRN_IresColumn), dt760_168.GN1_DaRN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1DivSucc_Ires
        '
        Public Overloads Property GN1DivSucc_Ires() As Long
            Get
                ' GN1DivSucc_Ires and GN1DivSuccCalc_Ires are distinct columns. Writing one never
                ' updates the other through these accessors.
                Return GetFieldlong(Me(dt760_168.GN1DivSucc_IresColumn), dt760_168.GN1DivSucc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1DivSucc_IresColumn), Value, dt760_168.GN1DivSucc_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1DivSucc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1DivSucc_IresColumn), dt760_168.GN1DivSucc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1DivSuccCalc_Ires
        '
        Public Overloads Property GN1DivSuccCalc_Ires() As Long
            Get
                ' GN1DivSuccCalc_Ires has the same Long type and the same pair of overloads as
                ' GN1DivSucc_Ires. A value copied from one to the other passes through unchanged,
                ' apart from anything GetFieldlong does with the flag.
                Return GetFieldlong(Me(dt760_168.GN1DivSuccCalc_IresColumn), dt760_168.GN1DivSuccCalc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1DivSuccCalc_IresColumn), Value, dt760_168.GN1DivSuccCalc_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1DivSuccCalc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1DivSuccCalc_IresColumn), dt760_168.GN1DivSuccCalc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1Legge112Man_Ires
        '
        Public Overloads Property GN1Legge112Man_Ires() As Long
            Get
                ' GN1Legge112Man_Ires and GN1Legge112_Ires are distinct columns. Each property
                ' reads and writes only bridator own column.
                Return GetFieldlong(Me(dt760_168.GN1Legge112Man_IresColumn), dt760_168.GN1Legge112Man_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1Legge112Man_IresColumn), Value, dt760_168.GN1Legge112Man_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1Legge112Man_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1Legge112Man_IresColumn), dt760_168.GN1Legge112Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1Legge112_Ires
        '
        Public Overloads Property GN1Legge112_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1Legge112_IresColumn), dt760_168.GN1Legge112_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1Legge112_IresColumn), Value, dt760_168.GN1Legge112_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1Legge112_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1Legge112_IresColumn), dt760_168.GN1Legge112_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1Lib_Ires
        '
        Public Overloads Property GN1Lib_Ires() As Long
            Get
                ' GN1Lib_Ires is one of several GN1 columns in this row, alongside GN1_Ires,
                ' GN1_DaRF_Ires, GN1_DaRN_Ires, GN1DivSucc_Ires and the Legge112 pair. Each is
                ' read and written only through its own column.
                Return GetFieldlong(Me(dt760_168.GN1Lib_IresColumn), dt760_168.GN1Lib_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1Lib_IresColumn), Value, dt760_168.GN1Lib_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1Lib_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1Lib_IresColumn), dt760_168.GN1Lib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN1_Ires
        '
        Public Overloads Property GN1_Ires() As Long
            Get
                ' The parameterless getter always passes False. Any effect of True comes only from
                ' GetFieldlong, so negating this result by hand need not give the same value as
                ' GN1_Ires(True).
                Return GetFieldlong(Me(dt760_168.GN1_IresColumn), dt760_168.GN1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN1_IresColumn), Value, dt760_168.GN1_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN1_IresColumn), dt760_168.GN1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN2_DaRF_Ires
        '
        Public Overloads Property GN2_DaRF_Ires() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN2_DaRF_IresColumn), dt760_168.GN2_DaRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN2_DaRF_IresColumn), Value, dt760_168.GN2_DaRF_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN2_DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN2_DaRF_IresColumn), dt760_168.GN2_DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN2_Ires
        '
        Public Overloads Property GN2_Ires() As Long
            Get
                ' GN2_Ires and GN2_DaRF_Ires are separate cells. Reading one never returns the
                ' other, and each setter writes only the column it names.
                Return GetFieldlong(Me(dt760_168.GN2_IresColumn), dt760_168.GN2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN2_IresColumn), Value, dt760_168.GN2_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property GN2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN2_IresColumn), dt760_168.GN2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        '
        ' GN3c1_Ires
        '
        Public Overloads Property GN3c1_Ires() As Long
            Get
                ' GN3c1_Ires follows the same pattern as every other field here: the getter passes
                ' False, the setter passes the old cell value, Value and the name, and a flagged
                ' read-only overload comes after it.
                Return GetFieldlong(Me(dt760_168.GN3c1_IresColumn), dt760_168.GN3c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN3c1_IresColumn), Value, dt760_168.GN3c1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic requires that if one member of an overload set is declared Overloads, every
        ''' member of that set is. A new flagged getter added here therefore needs the keyword just
        ''' like its read-write partner.
        ''' </summary>
        Public Overloads ReadOnly Property GN3c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded as the last argument, and the column appears twice: once
                ' for the cell value and once for its name. Both references must stay on
                ' GN3c1_IresColumn.
                Return GetFieldlong(Me(dt760_168.GN3c1_IresColumn), dt760_168.GN3c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
