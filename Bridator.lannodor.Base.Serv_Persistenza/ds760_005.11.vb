Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Schema
Imports System.Xml.Serialization

Partial Public Class ds760_005
    Inherits DataSetBase
#Region "_760_005Row"

    Partial Public Class _760_005Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each amount column here follows one pattern: a read-write Long property plus a read-only
        ''' overload of the same name that takes bolNegative. Visual Basic picks the overload from
        ''' the argument list, so H_2_Ires and H_2_Ires(True) read the same cell.
        ''' </summary>
        Public Property H_2_Ires() As Long
            Get
                ' The plain getter always passes False for bolNegative, so H_2_Ires returns the
                ' same as H_2_Ires(False). Only the overload below lets the caller choose the
                ' other handling.
                Return GetFieldlong(Me(Me.dt760_005.H_2_IresColumn), Me.dt760_005.H_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell content and the column name are both taken from the same column object,
                ' so they stay in step if the column is renamed in the table. The first argument
                ' is the cell's current content, read through the row indexer, not the column
                ' itself.
                SetField(Me(Me.dt760_005.H_2_IresColumn), Value, Me.dt760_005.H_2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only because no setter takes bolNegative. Values are always
        ''' written through the plain setter above, whatever handling a later read asks for.
        ''' </summary>
        Public ReadOnly Property H_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell and column name as the plain getter; only the third
                ' argument differs.
                Return GetFieldlong(Me(Me.dt760_005.H_2_IresColumn), Me.dt760_005.H_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_3_Ires is the next pair in the pattern described above. Its getter, setter and
        ''' overload all name H_3_IresColumn, so a value written through H_3_Ires is the one that
        ''' H_3_Ires(False) and H_3_Ires(True) read back.
        ''' </summary>
        Public Property H_3_Ires() As Long
            Get
                ' GetFieldlong takes the cell content, then the column name, then the flag.
                ' SetField below takes the cell content, then the new value, then the column name.
                ' The name is in a different position in the two calls, and it has to stay there
                ' when a pair is copied for a new column.
                Return GetFieldlong(Me(Me.dt760_005.H_3_IresColumn), Me.dt760_005.H_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the cell's current content as its first argument and Value as its
                ' second, so it has both the old and the new value for this column in one call.
                SetField(Me(Me.dt760_005.H_3_IresColumn), Value, Me.dt760_005.H_3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.H_3_Ires and row.H_3_Ires(False) return the same Long, because both end
        ''' in a GetFieldlong call with False. Only row.H_3_Ires(True) can return something
        ''' different for the same cell.
        ''' </summary>
        Public ReadOnly Property H_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.H_3_IresColumn), Me.dt760_005.H_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The H group in this row is numbered 2, 3, 5 and 6. Code that builds these property names
        ''' from an index has to use exactly those numbers.
        ''' </summary>
        Public Property H_5_Ires() As Long
            Get
                ' Reading never changes the cell. The getter only passes the current content and
                ' the column name on to GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_005.H_5_IresColumn), Me.dt760_005.H_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes Value on unchanged, with no branch for zero or negative input.
                ' Any check on the value therefore happens inside SetField, not here.
                SetField(Me(Me.dt760_005.H_5_IresColumn), Value, Me.dt760_005.H_5_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A line such as row.H_5_Ires(True) = x does not compile, because this overload has no
        ''' setter. The assignment has to be written row.H_5_Ires = x.
        ''' </summary>
        Public ReadOnly Property H_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.H_5_IresColumn), Me.dt760_005.H_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_6_Ires is the last of the H group. Like the others, it uses a single column object for
        ''' reading, writing and the name passed along.
        ''' </summary>
        Public Property H_6_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.H_6_IresColumn), Me.dt760_005.H_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The name passed here comes from the same column object that is indexed, so
                ' SetField always receives the name of the cell it is given.
                SetField(Me(Me.dt760_005.H_6_IresColumn), Value, Me.dt760_005.H_6_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last bolNegative overload in the H group. The next group has the same shape.
        ''' </summary>
        Public ReadOnly Property H_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.H_6_IresColumn), Me.dt760_005.H_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The C group in this row is numbered 1, 2, 4, 5 and 6. The H and C groups both skip a
        ''' number, but not the same one.
        ''' </summary>
        Public Property C_1_Ires() As Long
            Get
                ' As in the H group, the plain read hands False to GetFieldlong. This property and
                ' C_1_Ires(False) always agree.
                Return GetFieldlong(Me(Me.dt760_005.C_1_IresColumn), Me.dt760_005.C_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.C_1_IresColumn), Value, Me.dt760_005.C_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload resolution is decided by the argument list at compile time. C_1_Ires with no
        ''' arguments binds to the read-write property above, and C_1_Ires(True) binds here.
        ''' </summary>
        Public ReadOnly Property C_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_1_IresColumn), Me.dt760_005.C_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_2_Ires repeats the pattern on C_2_IresColumn. All three accessors use that one column
        ''' and no other.
        ''' </summary>
        Public Property C_2_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_2_IresColumn), Me.dt760_005.C_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing C_2_Ires and then reading C_2_Ires(True) reads back the same cell. The
                ' True flag only changes how GetFieldlong treats what it finds there.
                SetField(Me(Me.dt760_005.C_2_IresColumn), Value, Me.dt760_005.C_2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_2_IresColumn), Me.dt760_005.C_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_4_Ires directly follows C_2_Ires, matching the C numbering 1, 2, 4, 5, 6 noted above.
        ''' </summary>
        Public Property C_4_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_4_IresColumn), Me.dt760_005.C_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter's third argument is the column name, not the flag. The flag never
                ' appears on the write path.
                SetField(Me(Me.dt760_005.C_4_IresColumn), Value, Me.dt760_005.C_4_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is taken from the caller here and passed straight through as GetFieldlong's
        ''' third argument, with no defaulting or change.
        ''' </summary>
        Public ReadOnly Property C_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_4_IresColumn), Me.dt760_005.C_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_5_Ires repeats the same getter, setter and overload on C_5_IresColumn.
        ''' </summary>
        Public Property C_5_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_5_IresColumn), Me.dt760_005.C_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.C_5_IresColumn), Value, Me.dt760_005.C_5_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read uses the same cell as the plain read and differs only in the flag.
        ''' </summary>
        Public ReadOnly Property C_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_5_IresColumn), Me.dt760_005.C_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C_6_Ires is the last of the C group. The S11Piena group that follows is numbered 1 to 6
        ''' with no gap.
        ''' </summary>
        Public Property C_6_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.C_6_IresColumn), Me.dt760_005.C_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in every setter here, the cell and the name are both derived from
                ' C_6_IresColumn.
                SetField(Me(Me.dt760_005.C_6_IresColumn), Value, Me.dt760_005.C_6_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload completes the C group. Every C property has both access
                ' forms.
                Return GetFieldlong(Me(Me.dt760_005.C_6_IresColumn), Me.dt760_005.C_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S11Piena and PerdIll groups repeat the H and C pattern. When a column is added or
        ''' renamed here, keep the getter, the setter and the overload on the same column object, so
        ''' that all three keep reading and writing one cell.
        ''' </summary>
        Public Property S11Piena_1_Ires() As Long
            Get
                ' The plain S11Piena reads pass False in the same way as the H and C reads.
                ' S11Piena_1_Ires and S11Piena_1_Ires(False) give equal results.
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_1_IresColumn), Me.dt760_005.S11Piena_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S11Piena_1_IresColumn), Value, Me.dt760_005.S11Piena_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S11Piena_1_Ires(True) is the only way to read this column with the flag set. No setter
        ''' takes the flag.
        ''' </summary>
        Public ReadOnly Property S11Piena_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_1_IresColumn), Me.dt760_005.S11Piena_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_2_Ires is bound to S11Piena_2_IresColumn in all three accessors.
        ''' </summary>
        Public Property S11Piena_2_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_2_IresColumn), Me.dt760_005.S11Piena_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S11Piena_2_IresColumn), Value, Me.dt760_005.S11Piena_2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11Piena_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_2_IresColumn), Me.dt760_005.S11Piena_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_3_Ires repeats the pattern on its own column.
        ''' </summary>
        Public Property S11Piena_3_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_3_IresColumn), Me.dt760_005.S11Piena_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S11Piena_3_IresColumn), Value, Me.dt760_005.S11Piena_3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read indexes the same cell the setter above writes.
        ''' </summary>
        Public ReadOnly Property S11Piena_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_3_IresColumn), Me.dt760_005.S11Piena_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_4_Ires uses S11Piena_4_IresColumn for the cell and for the name in every call.
        ''' </summary>
        Public Property S11Piena_4_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_4_IresColumn), Me.dt760_005.S11Piena_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S11Piena_4_IresColumn), Value, Me.dt760_005.S11Piena_4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11Piena_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_4_IresColumn), Me.dt760_005.S11Piena_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_5_Ires follows the same three-accessor shape.
        ''' </summary>
        Public Property S11Piena_5_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_5_IresColumn), Me.dt760_005.S11Piena_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write path for this column has no flag, so the stored value is the one given
                ' to the setter, handed to SetField.
                SetField(Me(Me.dt760_005.S11Piena_5_IresColumn), Value, Me.dt760_005.S11Piena_5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11Piena_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_5_IresColumn), Me.dt760_005.S11Piena_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11Piena_6_Ires closes the S11Piena group, so all six numbers of that group have a
        ''' property here.
        ''' </summary>
        Public Property S11Piena_6_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_6_IresColumn), Me.dt760_005.S11Piena_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.S11Piena_6_IresColumn), Value, Me.dt760_005.S11Piena_6_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last flagged read of the S11Piena group.
        ''' </summary>
        Public ReadOnly Property S11Piena_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.S11Piena_6_IresColumn), Me.dt760_005.S11Piena_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PerdIll group is numbered 1 to 4. Only numbers 1 to 3 have the bolNegative overload,
        ''' as noted at PerdIll_4_Ires below.
        ''' </summary>
        Public Property PerdIll_1_Ires() As Long
            Get
                ' As elsewhere, the plain read passes False, so PerdIll_1_Ires equals
                ' PerdIll_1_Ires(False).
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_1_IresColumn), Me.dt760_005.PerdIll_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdIll_1_IresColumn), Value, Me.dt760_005.PerdIll_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of PerdIll_1_Ires indexes the same cell as the read-write property
        ''' above.
        ''' </summary>
        Public ReadOnly Property PerdIll_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_1_IresColumn), Me.dt760_005.PerdIll_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdIll_2_Ires uses PerdIll_2_IresColumn in the getter, the setter and the overload.
        ''' </summary>
        Public Property PerdIll_2_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_2_IresColumn), Me.dt760_005.PerdIll_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdIll_2_IresColumn), Value, Me.dt760_005.PerdIll_2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIll_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_2_IresColumn), Me.dt760_005.PerdIll_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdIll_3_Ires is the last PerdIll field that can be read with a caller-chosen flag.
        ''' </summary>
        Public Property PerdIll_3_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_3_IresColumn), Me.dt760_005.PerdIll_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_005.PerdIll_3_IresColumn), Value, Me.dt760_005.PerdIll_3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last bolNegative overload in the row. Code that reads every field with the
        ''' flag set will find no such form for PerdIll_4_Ires.
        ''' </summary>
        Public ReadOnly Property PerdIll_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_3_IresColumn), Me.dt760_005.PerdIll_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdIll_4_Ires is the only field in this row with no read-only overload taking
        ''' bolNegative. Every read of it goes through the getter below, which always passes False,
        ''' so callers cannot ask for the other handling of negative values by this name.
        ''' </summary>
        Public Property PerdIll_4_Ires() As Long
            Get
                ' The getter has the same argument order as every other read here: cell content,
                ' column name, then the fixed False.
                Return GetFieldlong(Me(Me.dt760_005.PerdIll_4_IresColumn), Me.dt760_005.PerdIll_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write path matches the other fields. A value stored here can only be read
                ' back through the getter above, with the flag fixed at False.
                SetField(Me(Me.dt760_005.PerdIll_4_IresColumn), Value, Me.dt760_005.PerdIll_4_IresColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region
End Class
