' Gives typed access to the columns of one data row. Each property reads or writes a single column
' of the table held in dt760_027, using the GetFieldlong, GetFieldShort and SetField helpers
' inherited from DataRowBase. Every Long column has two accessors: a read/write property that
' passes False as the last argument of GetFieldlong, and a read-only overload that passes the
' caller's bolNegative through unchanged. The row class keeps no state of its own, because the
' values live in the underlying DataRow. Each accessor touches only its own column, so the
' properties can be used in any order.
Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This parameterless property serves both reads and writes. The getter looks up the
        ''' current raw value by indexing the row with the column object. It also passes that
        ''' column's name, so GetFieldlong receives the value together with its name.
        ''' </summary>
        Public Property S49c4() As Long
            Get
                ' False is the fixed third argument for plain reads. How that flag shapes the
                ' returned Long is decided inside GetFieldlong in DataRowBase.
                Return GetFieldlong(Me(dt760_027.S49c4Column), dt760_027.S49c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives three arguments, all taken from the same S49c4Column object:
                ' the column's current value first, then the new Value, then the column name.
                SetField(Me(dt760_027.S49c4Column), Value, dt760_027.S49c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload is chosen when a Boolean is supplied, as in row.S49c4(True). It
        ''' only replaces the fixed False with bolNegative, so row.S49c4(False) returns the same as
        ''' row.S49c4. Writes must use the parameterless form, because this overload has no setter.
        ''' </summary>
        Public ReadOnly Property S49c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S49c4Column), dt760_027.S49c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sections 50 to 54 each expose a c1 column followed by a c4 column. Each of these has the
        ''' same read/write property and read-only bolNegative overload as S49c4.
        ''' </summary>
        Public Property S50c1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S50c1Column), dt760_027.S50c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value from Me(...) and the ColumnName must come from the same column object.
                ' Taking the value of one column and the name of another would hand SetField a
                ' mismatched pair.
                SetField(Me(dt760_027.S50c1Column), Value, dt760_027.S50c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S50c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S50c1Column), dt760_027.S50c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S50c4() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S50c4Column), dt760_027.S50c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S50c4Column), Value, dt760_027.S50c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S50c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S50c4Column), dt760_027.S50c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Adding a column to this row means writing both accessors and pointing every reference
        ''' inside them at the one matching Column property of dt760_027.
        ''' </summary>
        Public Property S51c1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S51c1Column), dt760_027.S51c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S51c1Column), Value, dt760_027.S51c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S51c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S51c1Column), dt760_027.S51c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' No accessor reads or writes any column but its own. Assigning S51c4 therefore leaves
        ''' S51c1 and the other section columns unchanged here.
        ''' </summary>
        Public Property S51c4() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S51c4Column), dt760_027.S51c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S51c4Column), Value, dt760_027.S51c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S51c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S51c4Column), dt760_027.S51c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S52c1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S52c1Column), dt760_027.S52c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S52c1Column), Value, dt760_027.S52c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S52c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S52c1Column), dt760_027.S52c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S52c4() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S52c4Column), dt760_027.S52c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S52c4Column), Value, dt760_027.S52c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S52c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S52c4Column), dt760_027.S52c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S53c1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S53c1Column), dt760_027.S53c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S53c1Column), Value, dt760_027.S53c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S53c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S53c1Column), dt760_027.S53c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S53c4() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S53c4Column), dt760_027.S53c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S53c4Column), Value, dt760_027.S53c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S53c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S53c4Column), dt760_027.S53c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S54c1() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S54c1Column), dt760_027.S54c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S54c1Column), Value, dt760_027.S54c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S54c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S54c1Column), dt760_027.S54c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S54c4() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S54c4Column), dt760_027.S54c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S54c4Column), Value, dt760_027.S54c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S54c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S54c4Column), dt760_027.S54c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Section 55 has columns c2, c3 and c5, unlike the c1/c4 pairs of sections 50 to 54. Each
        ''' property maps only to the column of bridator own name.
        ''' </summary>
        Public Property S55c2() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S55c2Column), dt760_027.S55c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S55c2Column), Value, dt760_027.S55c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The section 55 overloads behave like the earlier ones: the argument is forwarded
        ''' unchanged, and nothing can be assigned through them.
        ''' </summary>
        Public ReadOnly Property S55c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S55c2Column), dt760_027.S55c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S55c3() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S55c3Column), dt760_027.S55c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S55c3Column), Value, dt760_027.S55c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S55c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S55c3Column), dt760_027.S55c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S55c5() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S55c5Column), dt760_027.S55c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Option Strict Off lets callers pass a Double here. It is converted to Long by
                ' rounding half to even before SetField runs, so 2.5 is stored as 2 and 3.5 as 4.
                SetField(Me(dt760_027.S55c5Column), Value, dt760_027.S55c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S55c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S55c5Column), dt760_027.S55c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is a Short flag column read with GetFieldShort, which takes no bolNegative flag.
        ''' Unlike the Long columns, this property therefore has no read-only overload.
        ''' </summary>
        Public Property FlagS56Agev() As Short
            Get
                Return GetFieldShort(Me(dt760_027.FlagS56AgevColumn), dt760_027.FlagS56AgevColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter takes a Short, so with Option Strict Off an Integer such as 40000 is
                ' implicitly narrowed. Because Short stops at 32767, that raises an
                ' OverflowException before SetField is reached.
                SetField(Me(dt760_027.FlagS56AgevColumn), Value, dt760_027.FlagS56AgevColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting FlagS56Agev does not change this column, and writing this column does not set
        ''' the flag. Any agreement between the two is left to callers.
        ''' </summary>
        Public Property S56Agev() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S56AgevColumn), dt760_027.S56AgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S56AgevColumn), Value, dt760_027.S56AgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S56Agev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S56AgevColumn), dt760_027.S56AgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S56VarAum() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S56VarAumColumn), dt760_027.S56VarAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S56VarAumColumn), Value, dt760_027.S56VarAumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S56VarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S56VarAumColumn), dt760_027.S56VarAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S56 is read and written on bridator own. Setting it does not change S56Agev or S56VarAum, and
        ''' setting those does not recompute it.
        ''' </summary>
        Public Property S56() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S56Column), dt760_027.S56Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S56Column), Value, dt760_027.S56Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True here, or to S56Agev(True) and S56VarAum(True), forwards the same flag to
        ''' each GetFieldlong call. The three reads stay separate calls on separate columns.
        ''' </summary>
        Public ReadOnly Property S56(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S56Column), dt760_027.S56Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S57 is the last accessor of the row and follows the same two-accessor pattern. It has no
        ''' link to S56 or its parts.
        ''' </summary>
        Public Property S57() As Long
            Get
                Return GetFieldlong(Me(dt760_027.S57Column), dt760_027.S57Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_027.S57Column), Value, dt760_027.S57Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_027.S57Column), dt760_027.S57Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
