' Adds the row class _760_140Row to the partial typed data set ds760_140 and exposes its Int64
' columns as pairs of properties. In each pair, one property reads and writes the value and a
' ReadOnly overload takes a bolNegative flag. Every getter passes the cell, found with Me.Item and
' the column object from dt760_140, to Me.GetFieldlong along with the column's name and a flag.
' Every setter passes the current cell, the new value and the column name to Me.SetField. No
' property reads or writes any column but its own, so values change only through the setters or
' whatever else fills the table.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write form of the amount. Bridator getter always passes False as the negative flag, so
        ''' it returns the same result as PN6_E_QuoAltriF(False).
        ''' </summary>
        Public Property PN6_E_QuoAltriF() As Int64
            Get
                ' The cell is found with the DataRow.Item(DataColumn) overload, so the column
                ' object from dt760_140 selects it directly. ColumnName is passed separately, so
                ' GetFieldlong gets both the raw value and the name.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoAltriFColumn), Me.dt760_140.PN6_E_QuoAltriFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives the current cell value, the new Int64 and the column name, and
                ' the write itself happens there. This setter adds no range or sign check of its
                ' own, so any Int64 is handed on as given.
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_QuoAltriFColumn), value, Me.dt760_140.PN6_E_QuoAltriFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As a ReadOnly overload, it only changes how the value is read: it makes the same
        ''' GetFieldlong call on the same column, but forwards the caller's flag instead of a fixed
        ''' False.
        ''' </summary>
        Public ReadOnly Property PN6_E_QuoAltriF(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoAltriFColumn), Me.dt760_140.PN6_E_QuoAltriFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_daRF66c7() As Int64
            Get
                ' Follows the same pattern as PN6_E_QuoAltriF, bound to the daRF66c7 column. The
                ' getter and its bolNegative overload read the same cell and differ only in the
                ' third argument.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRF66c7Column), Me.dt760_140.PN6_E_daRF66c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes only this cell: PN6_E_QuoRF66c7, which has the same suffix, keeps its
                ' value after this setter runs.
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_daRF66c7Column), value, Me.dt760_140.PN6_E_daRF66c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRF66c7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRF66c7Column), Me.dt760_140.PN6_E_daRF66c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_daRG34c7() As Int64
            Get
                ' Reads the daRG34c7 column with the flag fixed at False. Callers that need the
                ' flag must use the overload below.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRG34c7Column), Me.dt760_140.PN6_E_daRG34c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Setting this column leaves PN6_E_QuoRG34c7 unchanged, because each of the two
                ' properties is bound to its own column object.
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_daRG34c7Column), value, Me.dt760_140.PN6_E_daRG34c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRG34c7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRG34c7Column), Me.dt760_140.PN6_E_daRG34c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_daRL4c9() As Int64
            Get
                ' ColumnName is read from the column object on every call. If the column is
                ' renamed in the table, the new name reaches GetFieldlong and SetField without any
                ' edit here.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRL4c9Column), Me.dt760_140.PN6_E_daRL4c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_daRL4c9Column), value, Me.dt760_140.PN6_E_daRL4c9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRL4c9(ByVal bolNegative As Boolean) As Int64
            Get
                ' Forwards bolNegative unchanged. With False, this returns the same as
                ' PN6_E_daRL4c9 without arguments.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRL4c9Column), Me.dt760_140.PN6_E_daRL4c9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_daRH23c1() As Int64
            Get
                ' Follows the same read path as the other da columns; only the column object from
                ' dt760_140 differs.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRH23c1Column), Me.dt760_140.PN6_E_daRH23c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_daRH23c1Column), value, Me.dt760_140.PN6_E_daRH23c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_daRH23c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_daRH23c1Column), Me.dt760_140.PN6_E_daRH23c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_AltriFondic3() As Int64
            Get
                ' Reads AltriFondic3, a separate cell from PN6_E_QuoAltriF and PN6_E_QuoAltriFc4
                ' despite the similar names.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_AltriFondic3Column), Me.dt760_140.PN6_E_AltriFondic3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writing here changes neither PN6_E_QuoAltriF nor PN6_E_QuoAltriFc4; each
                ' property targets a different column.
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_AltriFondic3Column), value, Me.dt760_140.PN6_E_AltriFondic3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_AltriFondic3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_AltriFondic3Column), Me.dt760_140.PN6_E_AltriFondic3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each Quo amount has bridator own column, separate from the da amount with the same suffix.
        ''' This row does no arithmetic between columns, so totals or shares must be computed and
        ''' written by callers.
        ''' </summary>
        Public Property PN6_E_QuoRF66c7() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRF66c7Column), Me.dt760_140.PN6_E_QuoRF66c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Updates only the Quo cell. A change to the matching da value must be written
                ' through PN6_E_daRF66c7 separately.
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_QuoRF66c7Column), value, Me.dt760_140.PN6_E_QuoRF66c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRF66c7(ByVal bolNegative As Boolean) As Int64
            Get
                ' Example: PN6_E_QuoRF66c7(True) makes the same GetFieldlong call as the plain
                ' getter, except that its last argument is True instead of False. Any difference
                ' between the two results therefore comes from GetFieldlong alone.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRF66c7Column), Me.dt760_140.PN6_E_QuoRF66c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_QuoRG34c7() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRG34c7Column), Me.dt760_140.PN6_E_QuoRG34c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_QuoRG34c7Column), value, Me.dt760_140.PN6_E_QuoRG34c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRG34c7(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same flag forwarding as the other overloads. Passing False gives the plain
                ' getter's result for QuoRG34c7.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRG34c7Column), Me.dt760_140.PN6_E_QuoRG34c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_QuoRL4c9() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRL4c9Column), Me.dt760_140.PN6_E_QuoRL4c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_QuoRL4c9Column), value, Me.dt760_140.PN6_E_QuoRL4c9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRL4c9(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reads the QuoRL4c9 cell, separate from PN6_E_daRL4c9, with the caller's flag.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRL4c9Column), Me.dt760_140.PN6_E_QuoRL4c9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_QuoRH23c1() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRH23c1Column), Me.dt760_140.PN6_E_QuoRH23c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Like every setter in this class, it passes the current value together with the
                ' new one, so SetField sees both.
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_QuoRH23c1Column), value, Me.dt760_140.PN6_E_QuoRH23c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoRH23c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoRH23c1Column), Me.dt760_140.PN6_E_QuoRH23c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN6_E_QuoAltriFc4() As Int64
            Get
                ' QuoAltriFc4 has its own column object in dt760_140, so reading it never touches
                ' the PN6_E_QuoAltriF cell.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoAltriFc4Column), Me.dt760_140.PN6_E_QuoAltriFc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN6_E_QuoAltriFc4Column), value, Me.dt760_140.PN6_E_QuoAltriFc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN6_E_QuoAltriFc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN6_E_QuoAltriFc4Column), Me.dt760_140.PN6_E_QuoAltriFc4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The PN7 columns carry no numeric suffix, but they are read and written the same way as
        ''' the PN6 ones, through GetFieldlong and SetField.
        ''' </summary>
        Public Property PN7_E_daRF() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRFColumn), Me.dt760_140.PN7_E_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_daRFColumn), value, Me.dt760_140.PN7_E_daRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_daRF(ByVal bolNegative As Boolean) As Int64
            Get
                ' Returns the daRF cell with the caller's flag. PN7_E_daRF(False) and PN7_E_daRF
                ' give the same result.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRFColumn), Me.dt760_140.PN7_E_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN7_E_daRG() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRGColumn), Me.dt760_140.PN7_E_daRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes only the PN7 daRG cell; PN6_E_daRG34c7 is a different column and keeps
                ' its value.
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_daRGColumn), value, Me.dt760_140.PN7_E_daRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_daRG(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRGColumn), Me.dt760_140.PN7_E_daRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN7_E_daRL() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRLColumn), Me.dt760_140.PN7_E_daRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_daRLColumn), value, Me.dt760_140.PN7_E_daRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_daRL(ByVal bolNegative As Boolean) As Int64
            Get
                ' Forwards bolNegative to GetFieldlong for the daRL column, matching the other
                ' overloads.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRLColumn), Me.dt760_140.PN7_E_daRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN7_E_daRH() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRHColumn), Me.dt760_140.PN7_E_daRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Setting daRH goes through SetField like the other columns. No PN7 value is
                ' derived from it here.
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_daRHColumn), value, Me.dt760_140.PN7_E_daRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_daRH(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_daRHColumn), Me.dt760_140.PN7_E_daRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN7_E_QuoRF() As Int64
            Get
                ' Reads QuoRF with the flag False. This is separate from PN7_E_daRF, and this
                ' class combines neither value with the other.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_QuoRFColumn), Me.dt760_140.PN7_E_QuoRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_QuoRFColumn), value, Me.dt760_140.PN7_E_QuoRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_QuoRF(ByVal bolNegative As Boolean) As Int64
            Get
                ' Overload for QuoRF: same cell and call as the getter above, with the flag
                ' supplied by the caller.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_QuoRFColumn), Me.dt760_140.PN7_E_QuoRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN7_E_QuoRG() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_QuoRGColumn), Me.dt760_140.PN7_E_QuoRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_QuoRGColumn), value, Me.dt760_140.PN7_E_QuoRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_QuoRG(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reads QuoRG through the same GetFieldlong call, forwarding bolNegative.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_QuoRGColumn), Me.dt760_140.PN7_E_QuoRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PN7_E_QuoRL() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_QuoRLColumn), Me.dt760_140.PN7_E_QuoRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writes the QuoRL cell through SetField. PN7_E_daRL is not touched.
                Me.SetField(Me.Item(Me.dt760_140.PN7_E_QuoRLColumn), value, Me.dt760_140.PN7_E_QuoRLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PN7_E_QuoRL(ByVal bolNegative As Boolean) As Int64
            Get
                ' Forwards the flag unchanged for QuoRL. With False, this equals the parameterless
                ' getter.
                Return Me.GetFieldlong(Me.Item(Me.dt760_140.PN7_E_QuoRLColumn), Me.dt760_140.PN7_E_QuoRLColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
