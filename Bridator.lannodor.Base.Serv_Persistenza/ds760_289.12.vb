' Gives the row class nested in ds760_289 typed Long accessors for amount columns of dt760_289:
' six NE23 columns numbered 4 to 9, nine NE24 columns numbered 1 to 9 and three NE25 columns
' numbered 2 to 4. Every read goes from the row's indexer, keyed by the column object, into
' GetFieldlong together with that column's ColumnName. Every write hands the same cell, the new
' value and the name to SetField. Conversion and null handling therefore sit in the DataRowBase
' helpers, not here. The members keep no state of their own and can be called in any order,
' because each call goes straight to the row.
Imports System.Data.SqlClient

Partial Public Class ds760_289
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

        Partial Public Class _760_289Row
            Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write accessor for NE23_EccImpNazc4. The cell is selected by the DataColumn object,
        ''' not by a name string. The ColumnName only travels as an extra argument to the helper, so
        ''' renaming a column in the table does not change which cell is read here.
        ''' </summary>
        Public Property NE23_EccImpNazc4() As Long
            Get
                ' The getter returns whatever GetFieldlong makes of the raw Object held in the
                ' cell. If the cell is DBNull or holds a non-integer type, the outcome is decided
                ' inside GetFieldlong, whether that is a conversion, a default or an exception.
                ' Change that helper, not this line, to alter it.
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc4Column), dt760_289.NE23_EccImpNazc4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The write passes the same column object twice: once for the current cell and
                ' once for bridator name. When a block is copied for a new column, all column
                ' references in the getter, the setter and the overload must be renamed together.
                ' Otherwise one amount is read from one column and written to another.
                SetField(Me(dt760_289.NE23_EccImpNazc4Column), value, dt760_289.NE23_EccImpNazc4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed unchanged to GetFieldlong, and what a True value does to the result
        ''' is decided there, not here. This overload reads the same column as the parameterless
        ''' getter above. It adds no setter, so bridator result cannot be assigned back through it.
        ''' </summary>
        Public ReadOnly Property NE23_EccImpNazc4(ByVal bolNegative As Boolean) As Long
            Get
                ' The argument list selects this overload. row.NE23_EccImpNazc4(True) binds here,
                ' while row.NE23_EccImpNazc4 with no argument binds to the read-write property
                ' above.
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc4Column), dt760_289.NE23_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the NE23_EccImpNazc4 block. The compiler cannot catch a wrong column
        ''' reference inside a block, because every column property has the same type and every
        ''' accessor returns Long.
        ''' </summary>
        Public Property NE23_EccImpNazc5() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc5Column), dt760_289.NE23_EccImpNazc5Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the indexer result as its first argument. If that parameter is
                ' declared ByRef, Visual Basic copies the value back into the row through the
                ' indexer after the call returns. That holds even though an indexer expression,
                ' not a variable, is passed.
                SetField(Me(dt760_289.NE23_EccImpNazc5Column), value, dt760_289.NE23_EccImpNazc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE23_EccImpNazc5(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed positionally as the third argument. This call therefore
                ' binds to a GetFieldlong overload that takes an Object, a String and a Boolean,
                ' which differs from the two-argument overload used by the plain getter.
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc5Column), dt760_289.NE23_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter parameter is Long. A caller converting a wider value, such as a Decimal
        ''' beyond the Long range, gets an OverflowException during that conversion, before SetField
        ''' is reached.
        ''' </summary>
        Public Property NE23_EccImpNazc6() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc6Column), dt760_289.NE23_EccImpNazc6Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE23_EccImpNazc6Column), value, dt760_289.NE23_EccImpNazc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE23_EccImpNazc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc6Column), dt760_289.NE23_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Me is the _760_289Row instance, so Me(...) uses the row's default indexer. dt760_289
        ''' only supplies the DataColumn that picks the cell.
        ''' </summary>
        Public Property NE23_EccImpNazc7() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc7Column), dt760_289.NE23_EccImpNazc7Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE23_EccImpNazc7Column), value, dt760_289.NE23_EccImpNazc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE23_EccImpNazc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc7Column), dt760_289.NE23_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another NE23 column with the identical getter, setter and flagged read. Any change to
        ''' how these amounts are read must be repeated in every block, since the blocks share no
        ''' common routine in this class.
        ''' </summary>
        Public Property NE23_EccImpNazc8() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc8Column), dt760_289.NE23_EccImpNazc8Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE23_EccImpNazc8Column), value, dt760_289.NE23_EccImpNazc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE23_EccImpNazc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc8Column), dt760_289.NE23_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the NE23 accessors. The blocks are independent, so the property order has no
        ''' effect on behaviour.
        ''' </summary>
        Public Property NE23_EccImpNazc9() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc9Column), dt760_289.NE23_EccImpNazc9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE23_EccImpNazc9Column), value, dt760_289.NE23_EccImpNazc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE23_EccImpNazc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE23_EccImpNazc9Column), dt760_289.NE23_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The NE24 series begins here with nine columns, numbered 1 to 9. Each column gets the
        ''' same pair of properties as the NE23 ones.
        ''' </summary>
        Public Property NE24_EccImpEstc1() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc1Column), dt760_289.NE24_EccImpEstc1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc1Column), value, dt760_289.NE24_EccImpEstc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc1(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag changes only which GetFieldlong overload runs. It never changes which
                ' column is read, so True and False both address NE24_EccImpEstc1.
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc1Column), dt760_289.NE24_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE24_EccImpEstc2() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc2Column), dt760_289.NE24_EccImpEstc2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc2Column), value, dt760_289.NE24_EccImpEstc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc2Column), dt760_289.NE24_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When adding a column to this series, copy a whole block and rename all five column
        ''' references plus both property names. Renaming one reference but not the others still
        ''' compiles.
        ''' </summary>
        Public Property NE24_EccImpEstc3() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc3Column), dt760_289.NE24_EccImpEstc3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc3Column), value, dt760_289.NE24_EccImpEstc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc3Column), dt760_289.NE24_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Get and Set blocks here use the same column. Writing through this property and
        ''' reading it back returns the new value in the form GetFieldlong gives it.
        ''' </summary>
        Public Property NE24_EccImpEstc4() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc4Column), dt760_289.NE24_EccImpEstc4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc4Column), value, dt760_289.NE24_EccImpEstc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc4Column), dt760_289.NE24_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE24_EccImpEstc5() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc5Column), dt760_289.NE24_EccImpEstc5Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc5Column), value, dt760_289.NE24_EccImpEstc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of NE24_EccImpEstc5 has no effect on the cell. It only reads the cell
        ''' and passes a different argument list to the helper.
        ''' </summary>
        Public ReadOnly Property NE24_EccImpEstc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc5Column), dt760_289.NE24_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE24_EccImpEstc6() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc6Column), dt760_289.NE24_EccImpEstc6Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc6Column), value, dt760_289.NE24_EccImpEstc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc6Column), dt760_289.NE24_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property call reads the row anew. No value is cached between calls, so a change
        ''' made directly on the DataRow is seen on the next read.
        ''' </summary>
        Public Property NE24_EccImpEstc7() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc7Column), dt760_289.NE24_EccImpEstc7Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc7Column), value, dt760_289.NE24_EccImpEstc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc7Column), dt760_289.NE24_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NE24_EccImpEstc8() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc8Column), dt760_289.NE24_EccImpEstc8Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc8Column), value, dt760_289.NE24_EccImpEstc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc8Column), dt760_289.NE24_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last NE24 column. Its three references to NE24_EccImpEstc9Column must stay aligned, like
        ''' those in the other blocks.
        ''' </summary>
        Public Property NE24_EccImpEstc9() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc9Column), dt760_289.NE24_EccImpEstc9Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE24_EccImpEstc9Column), value, dt760_289.NE24_EccImpEstc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE24_EccImpEstc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE24_EccImpEstc9Column), dt760_289.NE24_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The NE25 series covers columns numbered 2 to 4. Each is accessed the same way as the
        ''' NE23 and NE24 amounts.
        ''' </summary>
        Public Property NE25_ImpNazResc2() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE25_ImpNazResc2Column), dt760_289.NE25_ImpNazResc2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE25_ImpNazResc2Column), value, dt760_289.NE25_ImpNazResc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE25_ImpNazResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE25_ImpNazResc2Column), dt760_289.NE25_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NE25_ImpNazResc3 follows the same read and write path. SetField gets the column name
        ''' along with the value, so any messages it builds from that name refer to this column.
        ''' </summary>
        Public Property NE25_ImpNazResc3() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE25_ImpNazResc3Column), dt760_289.NE25_ImpNazResc3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE25_ImpNazResc3Column), value, dt760_289.NE25_ImpNazResc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE25_ImpNazResc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE25_ImpNazResc3Column), dt760_289.NE25_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last read-write accessor in this class. Its setter writes through SetField, just like
        ''' all the others above.
        ''' </summary>
        Public Property NE25_ImpNazResc4() As Long
            Get
                Return GetFieldlong(Me(dt760_289.NE25_ImpNazResc4Column), dt760_289.NE25_ImpNazResc4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_289.NE25_ImpNazResc4Column), value, dt760_289.NE25_ImpNazResc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE25_ImpNazResc4(ByVal bolNegative As Boolean) As Long
            Get
                ' Long is a value type, so each call returns a copy. A caller holding the result
                ' does not see later changes to the cell until it reads the property again.
                Return GetFieldlong(Me(dt760_289.NE25_ImpNazResc4Column), dt760_289.NE25_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property

        End Class

End Class
