' Gives the nested _BIL_088Row class String properties over columns of its table, named with
' RichC_ and CompC_ prefixes. Every getter reads the raw cell through the DataRow indexer, keyed
' by a DataColumn taken from dtBIL_088, and passes it with that column's name to the inherited
' GetFieldString. Every setter passes the cell's current value, the new value and the same name to
' the inherited SetField. The properties share no state beyond the row and its dtBIL_088 table,
' and none depends on another, so they can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

#Region " Base Members "

        ''' <summary>
        ''' Each property addresses bridator column by the DataColumn object of the table, not by ordinal
        ''' or by name string. Renaming a column or reordering columns in the table therefore keeps
        ''' each property bound to the same column. The name is passed only as the last argument to
        ''' the base helper.
        ''' </summary>
        Public Property RichC_B07() As String
            Get
                ' The indexer that takes a DataColumn returns the stored object unchanged,
                ' including DBNull.Value for a null cell, so turning that raw value into a String
                ' is left entirely to GetFieldString. The name argument comes from the same
                ' DataColumn, so the two arguments cannot refer to different columns.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B07Column), Me.dtBIL_088.RichC_B07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is only read here, not assigned. SetField receives the cell's current
                ' value first, the new value second and the column name last, so any comparison of
                ' old and new values, and any write to the cell, happens inside the base helper
                ' rather than in this setter.
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B07Column), value, Me.dtBIL_088.RichC_B07Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B08() As String
            Get
                ' RichC_B08 follows the RichC_B07 pattern exactly. When adding a property by
                ' copying one, change all four column references together; otherwise one column is
                ' read while another column's name is reported.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B08Column), Me.dtBIL_088.RichC_B08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing value is passed straight to SetField. The setter does no conversion to
                ' DBNull.Value, so how a cleared field is stored is decided by the base helper.
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B08Column), value, Me.dtBIL_088.RichC_B08Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B09() As String
            Get
                ' The column is looked up through dtBIL_088 on every call and the row keeps no
                ' cached copy. A change made elsewhere through the DataRow indexer is therefore
                ' seen by the next read.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B09Column), Me.dtBIL_088.RichC_B09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B09Column), value, Me.dtBIL_088.RichC_B09Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B11() As String
            Get
                ' The DataRow indexer throws ArgumentException when the given column does not
                ' belong to this row's table. These properties therefore work only on rows of the
                ' table that dtBIL_088 refers to.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B11Column), Me.dtBIL_088.RichC_B11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B11Column), value, Me.dtBIL_088.RichC_B11Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B12() As String
            Get
                ' On a row whose RowState is Deleted, the indexer throws before GetFieldString is
                ' reached, because a deleted row has no current version to read.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B12Column), Me.dtBIL_088.RichC_B12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B12Column), value, Me.dtBIL_088.RichC_B12Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B13() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B13Column), Me.dtBIL_088.RichC_B13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B13Column), value, Me.dtBIL_088.RichC_B13Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B14() As String
            Get
                ' The result is whatever GetFieldString returns. This property adds no trimming,
                ' padding or length check of its own.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B14Column), Me.dtBIL_088.RichC_B14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B14Column), value, Me.dtBIL_088.RichC_B14Column.ColumnName)
            End Set
        End Property

        Public Property RichC_B15() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B15Column), Me.dtBIL_088.RichC_B15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B15Column), value, Me.dtBIL_088.RichC_B15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichC_B10 is declared after RichC_B15, out of numeric order. Each property names bridator own
        ''' column, so declaration order has no effect on which field is read or written.
        ''' </summary>
        Public Property RichC_B10() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.RichC_B10Column), Me.dtBIL_088.RichC_B10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.RichC_B10Column), value, Me.dtBIL_088.RichC_B10Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B01() As String
            Get
                ' The CompC_ properties are also typed As String, so any parsing of their text
                ' into numbers or dates is left to the caller.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B01Column), Me.dtBIL_088.CompC_B01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B01Column), value, Me.dtBIL_088.CompC_B01Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B02() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B02Column), Me.dtBIL_088.CompC_B02Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B02Column), value, Me.dtBIL_088.CompC_B02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompC_B16 and CompC_B17 sit between CompC_B02 and CompC_B03, and CompC_B18 to CompC_B20
        ''' sit before CompC_B04. As with the other properties, declaration order has no effect
        ''' because each property names bridator own column.
        ''' </summary>
        Public Property CompC_B16() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B16Column), Me.dtBIL_088.CompC_B16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B16Column), value, Me.dtBIL_088.CompC_B16Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B17() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B17Column), Me.dtBIL_088.CompC_B17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B17Column), value, Me.dtBIL_088.CompC_B17Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B03() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B03Column), Me.dtBIL_088.CompC_B03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B03Column), value, Me.dtBIL_088.CompC_B03Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B18() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B18Column), Me.dtBIL_088.CompC_B18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning the same text twice still calls SetField both times, because the
                ' setter does no equality check of its own to skip a write.
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B18Column), value, Me.dtBIL_088.CompC_B18Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B19() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B19Column), Me.dtBIL_088.CompC_B19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B19Column), value, Me.dtBIL_088.CompC_B19Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B20() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B20Column), Me.dtBIL_088.CompC_B20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B20Column), value, Me.dtBIL_088.CompC_B20Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B04() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B04Column), Me.dtBIL_088.CompC_B04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No exception is caught here. If SetField rejects the value, or the column is
                ' read-only, the exception reaches the caller of this setter.
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B04Column), value, Me.dtBIL_088.CompC_B04Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B05() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B05Column), Me.dtBIL_088.CompC_B05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B05Column), value, Me.dtBIL_088.CompC_B05Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B06() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B06Column), Me.dtBIL_088.CompC_B06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B06Column), value, Me.dtBIL_088.CompC_B06Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B07() As String
            Get
                ' A row from a different table with identically named columns still fails here,
                ' because the indexer matches the DataColumn object itself and not its name.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B07Column), Me.dtBIL_088.CompC_B07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B07Column), value, Me.dtBIL_088.CompC_B07Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B08() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B08Column), Me.dtBIL_088.CompC_B08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B08Column), value, Me.dtBIL_088.CompC_B08Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B09() As String
            Get
                ' Between BeginEdit and EndEdit, the indexer's default version is the proposed
                ' value, so this getter already sees an uncommitted edit.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B09Column), Me.dtBIL_088.CompC_B09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B09Column), value, Me.dtBIL_088.CompC_B09Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B11() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B11Column), Me.dtBIL_088.CompC_B11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B11Column), value, Me.dtBIL_088.CompC_B11Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B12() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B12Column), Me.dtBIL_088.CompC_B12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B12Column), value, Me.dtBIL_088.CompC_B12Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B13() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B13Column), Me.dtBIL_088.CompC_B13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B13Column), value, Me.dtBIL_088.CompC_B13Column.ColumnName)
            End Set
        End Property

        Public Property CompC_B14() As String
            Get
                ' The getter also works on a detached row, such as one from NewRow that has not
                ' yet been added, because the indexer reads the row's default version rather than
                ' requiring the row to be in the Rows collection.
                Return MyBase.GetFieldString(Me(Me.dtBIL_088.CompC_B14Column), Me.dtBIL_088.CompC_B14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtBIL_088.CompC_B14Column), value, Me.dtBIL_088.CompC_B14Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
