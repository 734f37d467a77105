Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' All the Comp_N properties follow one pattern. The getter passes GetFieldString the raw
        ''' cell value, and the setter passes SetField the current cell value and the new one, each
        ''' with the column's name. The declaration order is not numeric: N85 comes after N18, N65
        ''' and N92 after N26, and N90 after N27. Nothing in this class relies on that order.
        ''' </summary>
        Public Property Comp_N05() As String
            Get
                ' The cell is read without conversion, so an unset cell arrives as DBNull.Value
                ' and GetFieldString does the conversion to a string. The name comes from the
                ' column object rather than a literal, so it always matches the column that was
                ' read.
                Return GetFieldString(Me(dtBIL_088.Comp_N05Column), dtBIL_088.Comp_N05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The cell's indexer expression is passed in directly. If SetField takes that
                ' argument ByRef, Visual Basic writes the value back into the row through the
                ' indexer after the call returns. Replacing the expression with a local variable
                ' would then stop the write from reaching the row.
                SetField(Me(dtBIL_088.Comp_N05Column), Value, dtBIL_088.Comp_N05Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N07() As String
            Get
                ' Both arguments must point at the same column. A pasted copy that reads
                ' Comp_N07Column but passes Comp_N05Column's name would pair this cell's value
                ' with another column's name.
                Return GetFieldString(Me(dtBIL_088.Comp_N07Column), dtBIL_088.Comp_N07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell goes first and the new value second. A new property that swaps
                ' them gives SetField its arguments in the wrong roles.
                SetField(Me(dtBIL_088.Comp_N07Column), Value, dtBIL_088.Comp_N07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property compiles only while dtBIL_088 exposes Comp_N08Column, so removing that
        ''' column from the table shows up here as a build error rather than at run time.
        ''' </summary>
        Public Property Comp_N08() As String
            Get
                ' Indexing the row by DataColumn skips a lookup by name. ADO.NET still throws
                ' ArgumentException when that column belongs to a table other than the row's own.
                Return GetFieldString(Me(dtBIL_088.Comp_N08Column), dtBIL_088.Comp_N08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' When the value reaches the row through the indexer, ADO.NET raises the table's
                ' ColumnChanging and ColumnChanged events, and an exception thrown by a handler
                ' propagates out of this setter.
                SetField(Me(dtBIL_088.Comp_N08Column), Value, dtBIL_088.Comp_N08Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N09() As String
            Get
                ' On a deleted row the indexer throws DeletedRowInaccessibleException before
                ' GetFieldString runs, so callers must check RowState before reading rows that may
                ' have been deleted.
                Return GetFieldString(Me(dtBIL_088.Comp_N09Column), dtBIL_088.Comp_N09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A write-back through the indexer turns an Unchanged row into Modified, while an
                ' Added row stays Added. A later RejectChanges makes the getter return the earlier
                ' value again.
                SetField(Me(dtBIL_088.Comp_N09Column), Value, dtBIL_088.Comp_N09Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N10() As String
            Get
                ' Nothing is cached on the row object. Each read goes back to the cell, and
                ' between BeginEdit and EndEdit the indexer yields the proposed, uncommitted
                ' value.
                Return GetFieldString(Me(dtBIL_088.Comp_N10Column), dtBIL_088.Comp_N10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' If the column is ReadOnly or computed by an Expression, ADO.NET rejects the
                ' write-back through the indexer with ReadOnlyException.
                SetField(Me(dtBIL_088.Comp_N10Column), Value, dtBIL_088.Comp_N10Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N11() As String
            Get
                ' GetFieldString receives the stored ColumnName of the table's column, not the
                ' property name Comp_N11, and the two need not be the same text.
                Return GetFieldString(Me(dtBIL_088.Comp_N11Column), dtBIL_088.Comp_N11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' For a string column with a MaxLength, ADO.NET throws ArgumentException when a
                ' longer value is written back into the cell.
                SetField(Me(dtBIL_088.Comp_N11Column), Value, dtBIL_088.Comp_N11Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N12() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N12Column), dtBIL_088.Comp_N12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' If the column has AllowDBNull set to False and the value written back is
                ' DBNull.Value, ADO.NET throws NoNullAllowedException.
                SetField(Me(dtBIL_088.Comp_N12Column), Value, dtBIL_088.Comp_N12Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N13() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N13Column), dtBIL_088.Comp_N13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' When the column is part of a UniqueConstraint and EnforceConstraints is on,
                ' writing back a value that another row already holds raises ConstraintException.
                SetField(Me(dtBIL_088.Comp_N13Column), Value, dtBIL_088.Comp_N13Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N14() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N14Column), dtBIL_088.Comp_N14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A DataView that filters or sorts on this column re-evaluates the row after a
                ' write-back, so the row can move within that view or leave it.
                SetField(Me(dtBIL_088.Comp_N14Column), Value, dtBIL_088.Comp_N14Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N15() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N15Column), dtBIL_088.Comp_N15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing the cell directly through the DataRow indexer, or through DataSet.Merge,
                ' changes the same stored value without passing through SetField.
                SetField(Me(dtBIL_088.Comp_N15Column), Value, dtBIL_088.Comp_N15Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N16() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N16Column), dtBIL_088.Comp_N16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No lock is taken here, and ADO.NET needs outside synchronisation when more than
                ' one thread writes to the same DataTable.
                SetField(Me(dtBIL_088.Comp_N16Column), Value, dtBIL_088.Comp_N16Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N17() As String
            Get
                ' The indexer overload used reads the Default version only. Reading the value as
                ' it was before edits needs the overload that takes DataRowVersion.Original.
                Return GetFieldString(Me(dtBIL_088.Comp_N17Column), dtBIL_088.Comp_N17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N17Column), Value, dtBIL_088.Comp_N17Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N18() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N18Column), dtBIL_088.Comp_N18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' After AcceptChanges the value written here becomes the row's Original version,
                ' and it stops counting as a pending change.
                SetField(Me(dtBIL_088.Comp_N18Column), Value, dtBIL_088.Comp_N18Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N85() As String
            Get
                ' Comp_N85 reads and writes only Comp_N85Column, so its place in the file has no
                ' effect on which cell it touches.
                Return GetFieldString(Me(dtBIL_088.Comp_N85Column), dtBIL_088.Comp_N85Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N85Column), Value, dtBIL_088.Comp_N85Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N19() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N19Column), dtBIL_088.Comp_N19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N19Column), Value, dtBIL_088.Comp_N19Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N20() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N20Column), dtBIL_088.Comp_N20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N20Column), Value, dtBIL_088.Comp_N20Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N21() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N21Column), dtBIL_088.Comp_N21Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Calling the getter has no effect on RowState or events. Only writes that reach
                ' the row through the indexer fire ColumnChanging and ColumnChanged.
                SetField(Me(dtBIL_088.Comp_N21Column), Value, dtBIL_088.Comp_N21Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N22() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N22Column), dtBIL_088.Comp_N22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N22Column), Value, dtBIL_088.Comp_N22Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N23() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N23Column), dtBIL_088.Comp_N23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N23Column), Value, dtBIL_088.Comp_N23Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N24() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N24Column), dtBIL_088.Comp_N24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N24Column), Value, dtBIL_088.Comp_N24Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N25() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N25Column), dtBIL_088.Comp_N25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N25Column), Value, dtBIL_088.Comp_N25Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N26() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N26Column), dtBIL_088.Comp_N26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N26Column), Value, dtBIL_088.Comp_N26Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N65() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N65Column), dtBIL_088.Comp_N65Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Comp_N65 follows Comp_N26 in the file but reaches its own column by object
                ' reference, so reordering these properties changes no behaviour.
                SetField(Me(dtBIL_088.Comp_N65Column), Value, dtBIL_088.Comp_N65Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N92() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N92Column), dtBIL_088.Comp_N92Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N92Column), Value, dtBIL_088.Comp_N92Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N27() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N27Column), dtBIL_088.Comp_N27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtBIL_088.Comp_N27Column), Value, dtBIL_088.Comp_N27Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N90() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N90Column), dtBIL_088.Comp_N90Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each assignment makes one write attempt. Assigning the value the cell already
                ' holds still goes through SetField and the indexer.
                SetField(Me(dtBIL_088.Comp_N90Column), Value, dtBIL_088.Comp_N90Column.ColumnName)
            End Set
        End Property

        Public Property Comp_N28() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N28Column), dtBIL_088.Comp_N28Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Comp_N28 is the last accessor in the row class. A property added after it needs
                ' a matching Comp_N column on dtBIL_088 before it will compile.
                SetField(Me(dtBIL_088.Comp_N28Column), Value, dtBIL_088.Comp_N28Column.ColumnName)
            End Set
        End Property

    End Class

End Class
