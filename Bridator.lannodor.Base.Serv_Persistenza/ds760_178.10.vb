' Exposes the columns of one data row as typed properties that read and write through the base row
' helpers instead of through the row indexer alone. Each property fetches its cell with
' Me(column), using a column object held by dt760_178, then passes that value and the column's
' name to a helper picked by type: GetFieldlong for the Long fields, GetFieldString and
' GetFieldShort for the rest, and SetField for every write. The Long fields come in pairs that
' share one cell: a read-write form that always passes False as the flag, and a read-only indexed
' form that forwards the caller's flag.
Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The flag is forwarded unchanged to GetFieldlong, so any difference between S31(True) and
        ''' S31(False) comes from that helper and not from this property; the form has no setter.
        ''' </summary>
        Public ReadOnly Property S31(bolNegative As Boolean) As Long
            Get
                ' The same column object supplies both arguments, the cell value through the row
                ' indexer and its ColumnName, so the helper receives the raw cell object together
                ' with the name of the column it came from.
                Return Me.GetFieldlong(Me(dt760_178.S31Column), dt760_178.S31Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VB tells this plain form apart from the S32(bolNegative) overload by argument count, so
        ''' row.S32 runs this getter and row.S32(True) runs the read-only one below.
        ''' </summary>
        Public Property S32 As Long
            Get
                ' Passing a fixed False makes this getter give the same result as S32(False); a
                ' change to how either form passes the flag must be matched in the other, or two
                ' reads of the same cell would disagree.
                Return Me.GetFieldlong(Me(dt760_178.S32Column), dt760_178.S32Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The first argument is the same cell expression Me(column) that the getter reads,
                ' and the column name comes last, in the same order the getters use.
                Me.SetField(Me(dt760_178.S32Column), value, dt760_178.S32Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Shares the S32 cell with the property above; it lets callers pass a flag other than
        ''' False, and it has no setter because the plain form already handles writes.
        ''' </summary>
        Public ReadOnly Property S32(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S32Column), dt760_178.S32Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S33 and each later Long pair copy the S32 layout; when adding a pair, use one column
        ''' object in every helper call, because a mismatch would read one cell while passing
        ''' another column's name.
        ''' </summary>
        Public Property S33 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S33Column), dt760_178.S33Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S33Column), value, dt760_178.S33Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S33(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S33Column), dt760_178.S33Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S34 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S34Column), dt760_178.S34Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S34Column), value, dt760_178.S34Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S34(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S34Column), dt760_178.S34Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S35 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S35Column), dt760_178.S35Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S35Column), value, dt760_178.S35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S35(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S35Column), dt760_178.S35Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S36 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S36Column), dt760_178.S36Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S36Column), value, dt760_178.S36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S36(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S36Column), dt760_178.S36Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S37 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S37Column), dt760_178.S37Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S37Column), value, dt760_178.S37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S37(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S37Column), dt760_178.S37Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S38 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S38Column), dt760_178.S38Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S38Column), value, dt760_178.S38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S38(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S38Column), dt760_178.S38Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each column is resolved through bridator own typed column object rather than by name or
        ''' ordinal, so a renamed column only needs bridator column property kept in step.
        ''' </summary>
        Public Property S40 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S40Column), dt760_178.S40Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S40Column), value, dt760_178.S40Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Resolves the same S40Column as the settable form, so both forms always read the same
        ''' cell and differ only in the flag.
        ''' </summary>
        Public ReadOnly Property S40(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S40Column), dt760_178.S40Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S41 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S41Column), dt760_178.S41Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S41Column), value, dt760_178.S41Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S41(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S41Column), dt760_178.S41Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S42 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S42Column), dt760_178.S42Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S42Column), value, dt760_178.S42Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S42(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S42Column), dt760_178.S42Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S43 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S43Column), dt760_178.S43Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S43Column), value, dt760_178.S43Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S43(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S43Column), dt760_178.S43Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S44 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S44Column), dt760_178.S44Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S44Column), value, dt760_178.S44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S44Column), dt760_178.S44Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S45Column), dt760_178.S45Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S45Column), value, dt760_178.S45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S45Column), dt760_178.S45Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S46 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S46Column), dt760_178.S46Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S46Column), value, dt760_178.S46Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S46(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S46Column), dt760_178.S46Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S47 As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S47Column), dt760_178.S47Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(dt760_178.S47Column), value, dt760_178.S47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S47(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_178.S47Column), dt760_178.S47Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The only String field here; GetFieldString takes no flag argument, unlike the Long
        ''' getters.
        ''' </summary>
        Public Property S48_Impegno As String
            Get
                ' No check for a missing or DBNull cell is made here; whatever such a cell yields
                ' is left entirely to GetFieldString.
                Return Me.GetFieldString(Me(dt760_178.S48_ImpegnoColumn), dt760_178.S48_ImpegnoColumn.ColumnName)
            End Get
            Set(value As String)
                ' The same SetField call shape takes String, Long and Short values, so the
                ' type-specific handling in this class lives only in the getters.
                Me.SetField(Me(dt760_178.S48_ImpegnoColumn), value, dt760_178.S48_ImpegnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' From here on each field has a single read-write form with no flag overload, and
        ''' GetFieldShort takes only the cell value and the column name.
        ''' </summary>
        Public Property S48_CausaEscl As Short
            Get
                ' The result is returned as Short, so a value reaches callers through this
                ' property only within -32768 to 32767.
                Return Me.GetFieldShort(Me(dt760_178.S48_CausaEsclColumn), dt760_178.S48_CausaEsclColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The setter accepts only a Short, so a caller with a wider value must convert it
                ' first; converting 40000 to Short throws OverflowException before SetField is
                ' reached.
                Me.SetField(Me(dt760_178.S48_CausaEsclColumn), value, dt760_178.S48_CausaEsclColumn.ColumnName)
            End Set
        End Property
        Public Property S48_CausaDisap As Short
            Get
                Return Me.GetFieldShort(Me(dt760_178.S48_CausaDisapColumn), dt760_178.S48_CausaDisapColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt760_178.S48_CausaDisapColumn), value, dt760_178.S48_CausaDisapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler01 follows the same Short pattern as the named fields, with its own column and its
        ''' own read and write calls.
        ''' </summary>
        Public Property Filler01 As Short
            Get
                Return Me.GetFieldShort(Me(dt760_178.Filler01Column), dt760_178.Filler01Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt760_178.Filler01Column), value, dt760_178.Filler01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pairing as the other Short fields: S48_ImpReddColumn is used for both the cell
        ''' lookup and the name in the getter and the setter.
        ''' </summary>
        Public Property S48_ImpRedd As Short
            Get
                Return Me.GetFieldShort(Me(dt760_178.S48_ImpReddColumn), dt760_178.S48_ImpReddColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt760_178.S48_ImpReddColumn), value, dt760_178.S48_ImpReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler02 mirrors Filler01; the two resolve different columns, so swapping their column
        ''' objects would silently exchange their values.
        ''' </summary>
        Public Property Filler02 As Short
            Get
                Return Me.GetFieldShort(Me(dt760_178.Filler02Column), dt760_178.Filler02Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(dt760_178.Filler02Column), value, dt760_178.Filler02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Short range limit as the fields above. It is the last accessor, so a new column
        ''' added after it needs bridator own pair of helper calls in the same pattern.
        ''' </summary>
        Public Property S48_Irap As Short
            Get
                ' S48_IrapColumn appears in both arguments, so the value and the name passed to
                ' GetFieldShort always describe the same column.
                Return Me.GetFieldShort(Me(dt760_178.S48_IrapColumn), dt760_178.S48_IrapColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Writes go through SetField like every field above; to keep reads and writes of
                ' this column consistent, the getter and setter must keep using the same column
                ' object.
                Me.SetField(Me(dt760_178.S48_IrapColumn), value, dt760_178.S48_IrapColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
