' Typed column accessors for the _BIL_005Row row of a DataSetBase-derived data set, adding
' properties that read and write single columns through helpers inherited from DataRowBase. Each
' accessor looks up its column object on dtBIL_005, reads the row's current cell with the DataRow
' indexer Me(column), and passes that value with the column's name to a typed GetField or SetField
' helper. The Long columns come in overload pairs: a read/write property whose getter fixes the
' sign flag to False, and a read-only variant that passes a caller-supplied bolNegative instead.
' The properties keep no state of their own and need no call order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only Decimal accessor with the caller's bolNegative passed straight through to
        ''' GetFieldDec. Here FILLER48 has only this flagged getter and no setter, so code that
        ''' writes this column has to work with the row's column directly.
        ''' </summary>
        Public ReadOnly Property FILLER48(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtBIL_005.FILLER48Column), dtBIL_005.FILLER48Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns such as FILLER49 take no sign flag in either direction: the getter hands
        ''' GetFieldShort only the cell value and column name. The setter passes the current cell,
        ''' the new value and the name to SetField.
        ''' </summary>
        Public Property FILLER49() As Short
            Get
                Return GetFieldShort(Me(dtBIL_005.FILLER49Column), dtBIL_005.FILLER49Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_005.FILLER49Column), value, dtBIL_005.FILLER49Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterless Long accessor whose getter always passes False to GetFieldlong. Reading
        ''' FILLER50 this way therefore matches calling FILLER50(False) on the overload below.
        ''' </summary>
        Public Property FILLER50() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER50Column), dtBIL_005.FILLER50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no bolNegative parameter, so any sign handling on write belongs
                ' to SetField, not to this property.
                SetField(Me(dtBIL_005.FILLER50Column), value, dtBIL_005.FILLER50Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows this overload because properties may differ by parameter list. FILLER50 binds
        ''' to the read/write form with no argument, and FILLER50(x) binds to this read-only one,
        ''' which forwards x to the same helper.
        ''' </summary>
        Public ReadOnly Property FILLER50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER50Column), dtBIL_005.FILLER50Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER51 repeats the FILLER50 pattern: the plain getter passes False, and the setter
        ''' writes through SetField with the column name.
        ''' </summary>
        Public Property FILLER51() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER51Column), dtBIL_005.FILLER51Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER51Column), value, dtBIL_005.FILLER51Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged overload of FILLER51, identical to the plain getter except that
        ''' bolNegative comes from the caller.
        ''' </summary>
        Public ReadOnly Property FILLER51(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER51Column), dtBIL_005.FILLER51Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column with no flag. The value from the Me(column) indexer and the column name go
        ''' to GetFieldString, and the setter passes the new string with the same column reference.
        ''' </summary>
        Public Property FILLER80() As String
            Get
                Return GetFieldString(Me(dtBIL_005.FILLER80Column), dtBIL_005.FILLER80Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_005.FILLER80Column), value, dtBIL_005.FILLER80Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalcDetLoc is the only column here not named FILLER, but it is accessed exactly like
        ''' FILLER49: Short, read/write, no sign flag.
        ''' </summary>
        Public Property CalcDetLoc() As Short
            Get
                Return GetFieldShort(Me(dtBIL_005.CalcDetLocColumn), dtBIL_005.CalcDetLocColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_005.CalcDetLocColumn), value, dtBIL_005.CalcDetLocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FILLER52 to FILLER64 all follow one two-property template. A new column of this kind
        ''' needs both the read/write Long property and the read-only bolNegative overload, each
        ''' naming the same column object in all three places.
        ''' </summary>
        Public Property FILLER52() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER52Column), dtBIL_005.FILLER52Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER52Column), value, dtBIL_005.FILLER52Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column object and the ColumnName passed to the helper must refer to the same column.
        ''' Copying a block and changing only one of them would read one column while reporting
        ''' another column's name to the helper.
        ''' </summary>
        Public ReadOnly Property FILLER52(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER52Column), dtBIL_005.FILLER52Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER53() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER53Column), dtBIL_005.FILLER53Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER53Column), value, dtBIL_005.FILLER53Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER53(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER53Column), dtBIL_005.FILLER53Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER54 read/write accessor. The getter's fixed False is what separates it from the
        ''' flagged overload that follows.
        ''' </summary>
        Public Property FILLER54() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER54Column), dtBIL_005.FILLER54Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER54Column), value, dtBIL_005.FILLER54Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of FILLER54. Passing True or False here is the only way to choose the
        ''' bolNegative value that GetFieldlong sees for this column.
        ''' </summary>
        Public ReadOnly Property FILLER54(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER54Column), dtBIL_005.FILLER54Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER55() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER55Column), dtBIL_005.FILLER55Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER55Column), value, dtBIL_005.FILLER55Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER55(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER55Column), dtBIL_005.FILLER55Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER56() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER56Column), dtBIL_005.FILLER56Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER56Column), value, dtBIL_005.FILLER56Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER56(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER56Column), dtBIL_005.FILLER56Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER57 accessors, with the same Long pair and the same False default in the plain
        ''' getter.
        ''' </summary>
        Public Property FILLER57() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER57Column), dtBIL_005.FILLER57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER57Column), value, dtBIL_005.FILLER57Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER57Column), dtBIL_005.FILLER57Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER58() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER58Column), dtBIL_005.FILLER58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER58Column), value, dtBIL_005.FILLER58Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER58Column), dtBIL_005.FILLER58Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER59() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER59Column), dtBIL_005.FILLER59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER59Column), value, dtBIL_005.FILLER59Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER59Column), dtBIL_005.FILLER59Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER60 read/write property. Like the other Long setters, it forwards the new value
        ''' with no sign argument.
        ''' </summary>
        Public Property FILLER60() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER60Column), dtBIL_005.FILLER60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER60Column), value, dtBIL_005.FILLER60Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER60Column), dtBIL_005.FILLER60Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER61() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER61Column), dtBIL_005.FILLER61Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER61Column), value, dtBIL_005.FILLER61Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER61(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER61Column), dtBIL_005.FILLER61Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FILLER62() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER62Column), dtBIL_005.FILLER62Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER62Column), value, dtBIL_005.FILLER62Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER62(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER62Column), dtBIL_005.FILLER62Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER63 pair, built exactly like FILLER52.
        ''' </summary>
        Public Property FILLER63() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER63Column), dtBIL_005.FILLER63Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER63Column), value, dtBIL_005.FILLER63Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER63(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER63Column), dtBIL_005.FILLER63Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER64 is the last Long pair in this part of the class. Its getter passes False, and
        ''' its setter writes through SetField with FILLER64Column's name.
        ''' </summary>
        Public Property FILLER64() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER64Column), dtBIL_005.FILLER64Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.FILLER64Column), value, dtBIL_005.FILLER64Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of FILLER64. Callers that need bolNegative set to True must use this
        ''' overload, because the plain property always passes False.
        ''' </summary>
        Public ReadOnly Property FILLER64(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.FILLER64Column), dtBIL_005.FILLER64Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
