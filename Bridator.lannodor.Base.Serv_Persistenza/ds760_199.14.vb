' Exposes columns S38 through S43E of a strongly typed data row as Long properties, each reached
' through the matching column object on the row's dt760_199 table. Every field from S39_c1 onward
' comes as a pair: a read/write property that reads through GetFieldlong with the flag fixed at
' False and writes through SetField, and a read-only overload that takes bolNegative and passes it
' on unchanged. Both members of a pair read the same cell, so row.S40_c1 and row.S40_c1(False)
' make identical GetFieldlong calls. Because the class is partial, these members are compiled into
' the same row type as the rest of its definition. All reading and writing is handed to the
' DataRowBase helpers.
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload for S38_c2. The caller's bolNegative goes straight to GetFieldlong,
        ''' together with the raw cell value. DataRow's column indexer returns that value as Object,
        ''' and it can be DBNull.Value, so any conversion or null handling happens in GetFieldlong,
        ''' not here.
        ''' </summary>
        Public ReadOnly Property S38_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object and bridator ColumnName come from the same column property. When
                ' copying this line for a new field, change both references together, or the value
                ' and the name passed to GetFieldlong will describe different columns.
                Return Me.GetFieldlong(Me(Me.dt760_199.S38_c2Column), Me.dt760_199.S38_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write Long property for S39_c1. Visual Basic lets it share a name with the overload
        ''' below because their parameter lists differ: row.S39_c1 resolves here, and
        ''' row.S39_c1(True) resolves to the overload.
        ''' </summary>
        Public Property S39_c1() As Long
            Get
                ' Because the flag is fixed at False, this getter is equivalent to S39_c1(False).
                ' A caller who needs True must use the overload, since this property has no way to
                ' pass the flag.
                Return Me.GetFieldlong(Me(Me.dt760_199.S39_c1Column), Me.dt760_199.S39_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the current cell contents first, then the new value, then the
                ' column name. That order differs from GetFieldlong's (cell, name, flag), so keep
                ' it when copying this setter. The setter never assigns the cell itself, so any
                ' update of the row happens inside SetField.
                Me.SetField(Me(Me.dt760_199.S39_c1Column), value, Me.dt760_199.S39_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterized twin of S39_c1. It has no setter, so an assignment must go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property S39_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S39_c1Column), Me.dt760_199.S39_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S39_c2 repeats the S39_c1 pattern with all three references bound to S39_c2Column. If
        ''' one of them named a different column, the compiler would not notice.
        ''' </summary>
        Public Property S39_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S39_c2Column), Me.dt760_199.S39_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S39_c2Column), value, Me.dt760_199.S39_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S39_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S39_c2Column), Me.dt760_199.S39_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: row.S40_c1 = 5 calls SetField with the current cell, 5, and
        ''' S40_c1Column.ColumnName. A later read of row.S40_c1 returns whatever GetFieldlong makes
        ''' of the cell with the flag False.
        ''' </summary>
        Public Property S40_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S40_c1Column), Me.dt760_199.S40_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value arrives already typed as Long. Any conversion to the column's storage
                ' type is left to SetField and the DataColumn.
                Me.SetField(Me(Me.dt760_199.S40_c1Column), value, Me.dt760_199.S40_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading S40_c1 through this overload with False gives the same call as the getter above.
        ''' With True, only the flag GetFieldlong receives changes, so any difference in the result
        ''' comes from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S40_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S40_c1Column), Me.dt760_199.S40_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S40_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S40_c2Column), Me.dt760_199.S40_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S40_c2Column), value, Me.dt760_199.S40_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S40_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S40_c2Column), Me.dt760_199.S40_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter accepts any Long, including zero and negative values. This class makes no
        ''' range check, so any limit comes from SetField or the column definition.
        ''' </summary>
        Public Property S41_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S41_c1Column), Me.dt760_199.S41_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S41_c1Column), value, Me.dt760_199.S41_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S41_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S41_c1Column), Me.dt760_199.S41_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The c1 and c2 members are independent. Each one reads and writes through its own column
        ''' object, so setting S41_c2 here never touches S41_c1.
        ''' </summary>
        Public Property S41_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S41_c2Column), Me.dt760_199.S41_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S41_c2Column), value, Me.dt760_199.S41_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S41_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S41_c2Column), Me.dt760_199.S41_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S42_c1 follows the same getter, setter and overload shape. The column object is looked
        ''' up on dt760_199 each time the property is used, not cached in the row.
        ''' </summary>
        Public Property S42_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S42_c1Column), Me.dt760_199.S42_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S42_c1Column), value, Me.dt760_199.S42_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S42_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S42_c1Column), Me.dt760_199.S42_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S42_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S42_c2Column), Me.dt760_199.S42_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S42_c2Column), value, Me.dt760_199.S42_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S42_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S42_c2Column), Me.dt760_199.S42_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From S43 on, the field names take letter suffixes (S43A to S43E), but the accessor shape
        ''' stays the same. Each new field needs a matching Column property on dt760_199, or the
        ''' code does not compile.
        ''' </summary>
        Public Property S43_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43_c1Column), Me.dt760_199.S43_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43_c1Column), value, Me.dt760_199.S43_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43_c1Column), Me.dt760_199.S43_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S43_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43_c2Column), Me.dt760_199.S43_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43_c2Column), value, Me.dt760_199.S43_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43_c2Column), Me.dt760_199.S43_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Example: row.S43A_c1 = -3 passes -3 to SetField. Reading it back through S43A_c1 or
        ''' S43A_c1(False) yields the same GetFieldlong call.
        ''' </summary>
        Public Property S43A_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43A_c1Column), Me.dt760_199.S43A_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43A_c1Column), value, Me.dt760_199.S43A_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43A_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43A_c1Column), Me.dt760_199.S43A_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S43A_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43A_c2Column), Me.dt760_199.S43A_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43A_c2Column), value, Me.dt760_199.S43A_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43A_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43A_c2Column), Me.dt760_199.S43A_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S43B_c1 and S43B_c2 share the pattern. Copying a block and renaming only the property,
        ''' but not its column references, would make two properties read the same cell.
        ''' </summary>
        Public Property S43B_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43B_c1Column), Me.dt760_199.S43B_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43B_c1Column), value, Me.dt760_199.S43B_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43B_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43B_c1Column), Me.dt760_199.S43B_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S43B_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43B_c2Column), Me.dt760_199.S43B_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43B_c2Column), value, Me.dt760_199.S43B_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43B_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43B_c2Column), Me.dt760_199.S43B_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S43C_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43C_c1Column), Me.dt760_199.S43C_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43C_c1Column), value, Me.dt760_199.S43C_c1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The read-only overloads never write. Using S43C_c1(True) on a row has no effect on the
        ''' stored value.
        ''' </summary>
        Public ReadOnly Property S43C_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43C_c1Column), Me.dt760_199.S43C_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The blank lines around the S43C members are only layout. S43C_c2 still binds its getter,
        ''' setter and overload to S43C_c2Column alone.
        ''' </summary>
        Public Property S43C_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43C_c2Column), Me.dt760_199.S43C_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43C_c2Column), value, Me.dt760_199.S43C_c2Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property S43C_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43C_c2Column), Me.dt760_199.S43C_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S43D_c1 uses the same three-argument GetFieldlong call. The cell value is fetched
        ''' through the DataRow indexer on every read, so each read reflects the row's current
        ''' contents.
        ''' </summary>
        Public Property S43D_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43D_c1Column), Me.dt760_199.S43D_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43D_c1Column), value, Me.dt760_199.S43D_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43D_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43D_c1Column), Me.dt760_199.S43D_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S43D_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43D_c2Column), Me.dt760_199.S43D_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43D_c2Column), value, Me.dt760_199.S43D_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43D_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43D_c2Column), Me.dt760_199.S43D_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S43E_c1 closes the list. Like the others, its read/write form and the overload below
        ''' read the same cell and differ only in the flag passed.
        ''' </summary>
        Public Property S43E_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S43E_c1Column), Me.dt760_199.S43E_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_199.S43E_c1Column), value, Me.dt760_199.S43E_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S43E_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every overload here, the Boolean goes unchanged to GetFieldlong. The
                ' last argument is the only thing that separates this call from the S43E_c1 getter
                ' above.
                Return Me.GetFieldlong(Me(Me.dt760_199.S43E_c1Column), Me.dt760_199.S43E_c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
