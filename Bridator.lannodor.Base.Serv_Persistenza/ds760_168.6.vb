' Exposes each column of a typed data row as a strongly typed property, so callers read and write
' cells without casts or string column names. All the logic sits in the nested row class. Each
' Long column has a read/write property and a read-only overload that takes a Boolean, and both
' reads go through GetFieldlong inherited from DataRowBase. Writes go through SetField. Every
' accessor finds its cell through the matching column object on dt760_168, so a row must come from
' the table that owns those columns, or the row indexer throws ArgumentException.
Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region "  RowClass "

    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "  GN7EccCNM"


        ''' <summary>
        ''' Fields in this row come in pairs. The parameterless property is the only way to write
        ''' the value. Bridator getter passes False, so reading it is the same as reading the overload
        ''' below with False.
        ''' </summary>
        Public Property GN7EccCNM() As Long
            Get
                ' The column object is used twice, once to fetch the cell and once for bridator name.
                ' Taking both from the same column keeps them from referring to different fields.
                Return GetFieldlong(Me(dt760_168.GN7EccCNMColumn), dt760_168.GN7EccCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell value as its first argument, not the column
                ' object, followed by the new value and the column name. The cell is read before
                ' the write, so a column from another table fails here before anything is stored.
                SetField(Me(dt760_168.GN7EccCNMColumn), Value, dt760_168.GN7EccCNMColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This read-only overload only forwards the caller's flag to GetFieldlong, and it has no
        ''' setter. Visual Basic tells it apart from the read/write property by bridator parameter, so
        ''' callers must pass the Boolean explicitly to reach it.
        ''' </summary>
        Public ReadOnly Property GN7EccCNM(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is not stored anywhere and applies only to this one read. Each caller
                ' chooses it per call, and how the Long result changes with True is decided inside
                ' GetFieldlong.
                Return GetFieldlong(Me(dt760_168.GN7EccCNMColumn), dt760_168.GN7EccCNMColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN7DaRV"


        ''' <summary>
        ''' Within each region the column object appears six times: twice in the getter, twice in
        ''' the setter and twice in the overload. All six must name the same column when the region
        ''' is edited or copied.
        ''' </summary>
        Public Property GN7DaRV() As Long
            Get
                ' A null cell comes back from the row indexer as DBNull.Value. Turning it into a
                ' Long is left to GetFieldlong rather than done here.
                Return GetFieldlong(Me(dt760_168.GN7DaRVColumn), dt760_168.GN7DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long value is handed over as is, with no range or sign check at this level.
                SetField(Me(dt760_168.GN7DaRVColumn), Value, dt760_168.GN7DaRVColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Both properties share one name, so row.GN7DaRV(True) binds to this read-only overload
        ''' while plain row.GN7DaRV binds to the writable property above.
        ''' </summary>
        Public ReadOnly Property GN7DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN7DaRVColumn), dt760_168.GN7DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN7DaRF"


        ''' <summary>
        ''' The column name passed to the helpers is read from the column object on each call, not
        ''' written as a literal. Renaming the column in the table needs no change here.
        ''' </summary>
        Public Property GN7DaRF() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN7DaRFColumn), dt760_168.GN7DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN7DaRFColumn), Value, dt760_168.GN7DaRFColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN7DaRF(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every overload in this class, this is the only way to call GetFieldlong
                ' with a caller-chosen flag for this column. The writable getter above fixes the
                ' flag at False.
                Return GetFieldlong(Me(dt760_168.GN7DaRFColumn), dt760_168.GN7DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN7"


        ''' <summary>
        ''' GN7, GN8, GN10 and GN11 follow the same pattern as GN7EccCNM. Each pair reads and writes
        ''' only bridator own column.
        ''' </summary>
        Public Property GN7() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN7Column), dt760_168.GN7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning through the property writes this column only. No other cell in the row
                ' is updated, even where column names look related, such as GN11 and GN11_RQSezI.
                SetField(Me(dt760_168.GN7Column), Value, dt760_168.GN7Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN7(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling this overload with False produces exactly the same GetFieldlong call as
                ' the getter of the writable property above.
                Return GetFieldlong(Me(dt760_168.GN7Column), dt760_168.GN7Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN8"


        Public Property GN8() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN8Column), dt760_168.GN8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN8Column), Value, dt760_168.GN8Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN8Column), dt760_168.GN8Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN10"


        Public Property GN10() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN10Column), dt760_168.GN10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because the setter reads the old cell before calling SetField, any exception
                ' from reading this column, such as on a deleted row, also stops the write.
                SetField(Me(dt760_168.GN10Column), Value, dt760_168.GN10Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN10Column), dt760_168.GN10Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN11"


        Public Property GN11() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11Column), dt760_168.GN11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN11Column), Value, dt760_168.GN11Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11Column), dt760_168.GN11Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN11_RQSezI"


        ''' <summary>
        ''' The GN11_ regions repeat the Long pattern against their own columns. GN11_RQSezI,
        ''' GN11_CreIres and GN11_EccIres are separate cells from GN11, so reading GN11 does not
        ''' include them.
        ''' </summary>
        Public Property GN11_RQSezI() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11_RQSezIColumn), dt760_168.GN11_RQSezIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN11_RQSezIColumn), Value, dt760_168.GN11_RQSezIColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN11_RQSezI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11_RQSezIColumn), dt760_168.GN11_RQSezIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN11_CreIres"


        Public Property GN11_CreIres() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11_CreIresColumn), dt760_168.GN11_CreIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN11_CreIresColumn), Value, dt760_168.GN11_CreIresColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN11_CreIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11_CreIresColumn), dt760_168.GN11_CreIresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN11_EccIres"


        Public Property GN11_EccIres() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11_EccIresColumn), dt760_168.GN11_EccIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN11_EccIresColumn), Value, dt760_168.GN11_EccIresColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN11_EccIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN11_EccIresColumn), dt760_168.GN11_EccIresColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  TotEcc_III"


        ''' <summary>
        ''' TotEcc_III is stored like any other Long field. The property sums nothing and reads back
        ''' whatever was last written to the cell.
        ''' </summary>
        Public Property TotEcc_III() As Long
            Get
                Return GetFieldlong(Me(dt760_168.TotEcc_IIIColumn), dt760_168.TotEcc_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.TotEcc_IIIColumn), Value, dt760_168.TotEcc_IIIColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotEcc_III(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.TotEcc_IIIColumn), dt760_168.TotEcc_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  NumMod_III"


        ''' <summary>
        ''' NumMod_III is the only field in this class typed Short and the only one without a
        ''' Boolean overload. Callers cannot pass the flag for it.
        ''' </summary>
        Public Property NumMod_III() As Short
            Get
                ' GetFieldShort takes just the cell and the column name, so the reading of this
                ' column has no flag-dependent variant.
                Return GetFieldShort(Me(dt760_168.NumMod_IIIColumn), dt760_168.NumMod_IIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short value goes to the same SetField name used by the Long properties. A
                ' caller holding a wider integer must narrow it first, and Visual Basic raises
                ' OverflowException for values outside -32768 to 32767, for example 40000.
                SetField(Me(dt760_168.NumMod_IIIColumn), Value, dt760_168.NumMod_IIIColumn.ColumnName)
            End Set
        End Property
#End Region
#Region "  GN15VocSociale"


        ''' <summary>
        ''' From here on the GN15 fields repeat the Long pairing. Several of them differ only by
        ''' suffix, so column references are easy to swap by mistake when editing.
        ''' </summary>
        Public Property GN15VocSociale() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15VocSocialeColumn), dt760_168.GN15VocSocialeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15VocSocialeColumn), Value, dt760_168.GN15VocSocialeColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15VocSociale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15VocSocialeColumn), dt760_168.GN15VocSocialeColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN15Erog"


        Public Property GN15Erog() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15ErogColumn), dt760_168.GN15ErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15ErogColumn), Value, dt760_168.GN15ErogColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15Erog(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15ErogColumn), dt760_168.GN15ErogColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN15DaRQ62"


        Public Property GN15DaRQ62() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62Column), dt760_168.GN15DaRQ62Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15DaRQ62Column), Value, dt760_168.GN15DaRQ62Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15DaRQ62(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62Column), dt760_168.GN15DaRQ62Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN15DaRQ62c12"


        ''' <summary>
        ''' GN15DaRQ62c12 is a column of its own, separate from GN15DaRQ62. Writing one leaves the
        ''' other unchanged.
        ''' </summary>
        Public Property GN15DaRQ62c12() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62c12Column), dt760_168.GN15DaRQ62c12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15DaRQ62c12Column), Value, dt760_168.GN15DaRQ62c12Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15DaRQ62c12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ62c12Column), dt760_168.GN15DaRQ62c12Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN15DaRQ43c11"


        ''' <summary>
        ''' GN15DaRQ43c11 and GN15DaRQ43c12 differ only in their last digit. Each region must keep
        ''' its own column in all six references.
        ''' </summary>
        Public Property GN15DaRQ43c11() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c11Column), dt760_168.GN15DaRQ43c11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15DaRQ43c11Column), Value, dt760_168.GN15DaRQ43c11Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15DaRQ43c11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c11Column), dt760_168.GN15DaRQ43c11Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN15DaRQ43c12"


        Public Property GN15DaRQ43c12() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c12Column), dt760_168.GN15DaRQ43c12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15DaRQ43c12Column), Value, dt760_168.GN15DaRQ43c12Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15DaRQ43c12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRQ43c12Column), dt760_168.GN15DaRQ43c12Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region
#Region "  GN15DaRS"


        ''' <summary>
        ''' GN15DaRS closes the row class with the same pair: writes go only through the
        ''' parameterless property and reads through either form.
        ''' </summary>
        Public Property GN15DaRS() As Long
            Get
                Return GetFieldlong(Me(dt760_168.GN15DaRSColumn), dt760_168.GN15DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_168.GN15DaRSColumn), Value, dt760_168.GN15DaRSColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property GN15DaRS(ByVal bolNegative As Boolean) As Long
            Get
                ' As in every overload here, the caller's Boolean is passed straight through
                ' unchanged. Nothing in this class validates or defaults it.
                Return GetFieldlong(Me(dt760_168.GN15DaRSColumn), dt760_168.GN15DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
    End Class
#End Region
End Class
