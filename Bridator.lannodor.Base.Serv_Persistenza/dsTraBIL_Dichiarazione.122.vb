' Gives typed access to the cells of a _BIL_008Row, the row type of the dtBIL_008 table in this
' data set. Each column appears as a read/write property and a read-only overload taking a
' Boolean. Reads pass the row's current cell value, the column name and that flag to GetFieldlong
' or GetFieldDec from DataRowBase. Writes pass the current cell value, the new value and the
' column name to SetField. The only state involved is the row's own cells, reached through the
' DataRow indexer with dtBIL_008's column objects, so the row must belong to a table owning those
' columns or the indexer throws.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' DiffArroPos reads and writes through one column object, and the indexer argument and the
        ''' name argument must refer to the same column. When copying a member pair for a new
        ''' column, change both references in the getter, the setter and the overload together, or
        ''' values will be read from one column under another's name.
        ''' </summary>
        Public Property DiffArroPos() As Long
            Get
                ' Passing False here makes the parameterless read identical to calling
                ' DiffArroPos(False); only the Boolean overload below lets a caller pass True.
                Return GetFieldlong(Me(dtBIL_008.DiffArroPosColumn), dtBIL_008.DiffArroPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) is evaluated before the write, so SetField receives the value the
                ' cell holds at that moment alongside the new value and the column name; the
                ' assignment itself happens inside SetField, not here.
                SetField(Me(dtBIL_008.DiffArroPosColumn), Value, dtBIL_008.DiffArroPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB accepts this overload because its parameter list differs; being ReadOnly it cannot be
        ''' assigned, so row.DiffArroPos(True) = 5 does not compile while row.DiffArroPos = 5 does.
        ''' </summary>
        Public ReadOnly Property DiffArroPos(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged; whatever it changes in the returned value is
                ' decided inside GetFieldlong, not in this class.
                Return GetFieldlong(Me(dtBIL_008.DiffArroPosColumn), dtBIL_008.DiffArroPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each column from here on repeats the DiffArroPos pattern: a read/write property passing
        ''' False and a read-only overload forwarding the caller's flag, both through the helper
        ''' matching the declared type.
        ''' </summary>
        Public Property A51Altro() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A51AltroColumn), dtBIL_008.A51AltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.A51AltroColumn), Value, dtBIL_008.A51AltroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property A51Altro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.A51AltroColumn), dtBIL_008.A51AltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The property A maps to dtBIL_008.AColumn; as with every member here, the property name
        ''' and the column it uses are matched only by hand, so nothing catches a pairing with the
        ''' wrong column.
        ''' </summary>
        Public Property A() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AColumn), dtBIL_008.AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.AColumn), Value, dtBIL_008.AColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.A and row.A(False) pass identical arguments to GetFieldlong and so
        ''' return the same Long; row.A(True) differs only in the third argument.
        ''' </summary>
        Public ReadOnly Property A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AColumn), dtBIL_008.AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' B6a and B6b use separate columns and separate cells, so writing one never changes the
        ''' other.
        ''' </summary>
        Public Property B6a() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B6aColumn), dtBIL_008.B6aColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B6aColumn), Value, dtBIL_008.B6aColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B6a(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B6aColumn), dtBIL_008.B6aColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property B6b() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B6bColumn), dtBIL_008.B6bColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B6bColumn), Value, dtBIL_008.B6bColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B6b(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B6bColumn), dtBIL_008.B6bColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' B8Canoni and B8Godimento are the only Decimal fields and read through GetFieldDec.
        ''' All others are Long and read through GetFieldlong. If a field's type changes, bridator
        ''' getter, setter parameter and overload must all switch together, or the value is
        ''' converted implicitly under Option Strict Off.
        ''' </summary>
        Public Property B8Canoni() As Decimal
            Get
                ' GetFieldDec takes the same three arguments as GetFieldlong, so moving a column
                ' between Long and Decimal swaps the helper and the declared types but leaves the
                ' argument list as it is.
                Return GetFieldDec(Me(dtBIL_008.B8CanoniColumn), dtBIL_008.B8CanoniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal value reaches SetField as given; no rounding or scaling is applied
                ' in this class before the call.
                SetField(Me(dtBIL_008.B8CanoniColumn), Value, dtBIL_008.B8CanoniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B8Canoni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.B8CanoniColumn), dtBIL_008.B8CanoniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' B8Godimento follows B8Canoni; assigning a Long to it is a widening conversion to Decimal
        ''' and loses nothing.
        ''' </summary>
        Public Property B8Godimento() As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.B8GodimentoColumn), dtBIL_008.B8GodimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtBIL_008.B8GodimentoColumn), Value, dtBIL_008.B8GodimentoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B8Godimento(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_008.B8GodimentoColumn), dtBIL_008.B8GodimentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From B9 onward the columns are Long again; under Option Strict Off a Decimal assigned to
        ''' B9 compiles and is rounded to a whole number at runtime with ties to even, so 2.5 is
        ''' stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property B9() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B9Column), dtBIL_008.B9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B9Column), Value, dtBIL_008.B9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B9Column), dtBIL_008.B9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property B10() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B10Column), dtBIL_008.B10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B10Column), Value, dtBIL_008.B10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B10Column), dtBIL_008.B10Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property B11a() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B11aColumn), dtBIL_008.B11aColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B11aColumn), Value, dtBIL_008.B11aColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B11a(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B11aColumn), dtBIL_008.B11aColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property B11b() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B11bColumn), dtBIL_008.B11bColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B11bColumn), Value, dtBIL_008.B11bColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B11b(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B11bColumn), dtBIL_008.B11bColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Diff is a stored column like the others; nothing in this class derives it from other
        ''' columns or from DiffArroNeg and DiffArroPos.
        ''' </summary>
        Public Property Diff() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffColumn), dtBIL_008.DiffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.DiffColumn), Value, dtBIL_008.DiffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffColumn), dtBIL_008.DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DiffArroNeg() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffArroNegColumn), dtBIL_008.DiffArroNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.DiffArroNegColumn), Value, dtBIL_008.DiffArroNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DiffArroNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DiffArroNegColumn), dtBIL_008.DiffArroNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property B141() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B141Column), dtBIL_008.B141Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.B141Column), Value, dtBIL_008.B141Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property B141(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.B141Column), dtBIL_008.B141Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C151 through C154 are independent columns; each access looks the cell up again through
        ''' the indexer, and nothing is cached between reads.
        ''' </summary>
        Public Property C151() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C151Column), dtBIL_008.C151Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.C151Column), Value, dtBIL_008.C151Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C151(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C151Column), dtBIL_008.C151Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C152() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C152Column), dtBIL_008.C152Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.C152Column), Value, dtBIL_008.C152Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C152(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C152Column), dtBIL_008.C152Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C153() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C153Column), dtBIL_008.C153Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtBIL_008.C153Column), Value, dtBIL_008.C153Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C153(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C153Column), dtBIL_008.C153Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading C154 always passes False as the helper's flag.
        ''' </summary>
        Public Property C154() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.C154Column), dtBIL_008.C154Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' On a row whose RowState is Deleted, reading Me(column) throws
                ' DeletedRowInaccessibleException, so the write fails before SetField is reached;
                ' the same holds for every setter in this class.
                SetField(Me(dtBIL_008.C154Column), Value, dtBIL_008.C154Column.ColumnName)
            End Set
        End Property

    End Class

End Class
