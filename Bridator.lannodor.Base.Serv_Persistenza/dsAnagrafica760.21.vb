Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each check is stored as three separate string columns: Yes, No and UnNec. Each setter
        ''' writes only bridator own column, so setting one answer leaves the other two unchanged. This
        ''' row does not keep the three answers of one check exclusive of each other.
        ''' </summary>
        Public Property ChkLst_AnomYes() As String
            Get
                ' The cell is indexed by the column object, and the column name is passed beside
                ' it to the base helper. Both arguments must refer to the same column. When a
                ' property is copied to add a new check, all four column references in bridator getter
                ' and setter have to be changed together.
                Return GetFieldString(Me(dt760_088.ChkLst_AnomYesColumn), dt760_088.ChkLst_AnomYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is read before the write. On a deleted row, setting a value therefore
                ' throws just as getting one does, because a DataRow refuses access to current
                ' values once it is deleted.
                SetField(Me(dt760_088.ChkLst_AnomYesColumn), value, dt760_088.ChkLst_AnomYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The No cell of the Anom check is read on its own: no getter here looks at the Yes or
        ''' UnNec cells, so a caller who wants the whole answer for Anom must read all three
        ''' properties and decide among them itself.
        ''' </summary>
        Public Property ChkLst_AnomNo() As String
            Get
                ' Me(column) hands over the raw cell object, which is DBNull.Value when the cell
                ' is empty, so how an empty answer turns into a string is decided inside
                ' GetFieldString, not in this getter.
                Return GetFieldString(Me(dt760_088.ChkLst_AnomNoColumn), dt760_088.ChkLst_AnomNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the current cell value as its first argument, so the helper
                ' sees both the old and the new value for this column before anything is stored.
                SetField(Me(dt760_088.ChkLst_AnomNoColumn), value, dt760_088.ChkLst_AnomNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AnomUnNec() As String
            Get
                ' Indexing by the DataColumn object skips any lookup by name, but the column must
                ' belong to this row's table; if dt760_088 pointed at another table instance, the
                ' indexer would throw ArgumentException.
                Return GetFieldString(Me(dt760_088.ChkLst_AnomUnNecColumn), dt760_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is passed on unchanged: this setter does no trimming, validation or
                ' mapping to a fixed set of answers, so whatever string the helper and the column
                ' accept ends up in the row.
                SetField(Me(dt760_088.ChkLst_AnomUnNecColumn), value, dt760_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This group uses the same Yes, No and UnNec layout as Anom. Bridator property names must match
        ''' the column names generated on the table, or the Column members will not exist.
        ''' </summary>
        Public Property ChkLst_DocYes() As String
            Get
                ' Like every getter in this class, the result comes from this single column only;
                ' no Doc getter combines or cross-checks the three Doc cells.
                Return GetFieldString(Me(dt760_088.ChkLst_DocYesColumn), dt760_088.ChkLst_DocYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(...) is evaluated before SetField runs, so a column that does not belong to
                ' this table fails with ArgumentException before any write happens.
                SetField(Me(dt760_088.ChkLst_DocYesColumn), value, dt760_088.ChkLst_DocYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_DocNoColumn), dt760_088.ChkLst_DocNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Only the Doc No column changes here; a Doc Yes value written earlier stays in
                ' place and is still returned by ChkLst_DocYes.
                SetField(Me(dt760_088.ChkLst_DocNoColumn), value, dt760_088.ChkLst_DocNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DocUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_DocUnNecColumn), dt760_088.ChkLst_DocUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting UnNec does not reset Yes or No for Doc, so a form that offers one choice
                ' has to write all three Doc columns to keep them consistent.
                SetField(Me(dt760_088.ChkLst_DocUnNecColumn), value, dt760_088.ChkLst_DocUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RF uses three independent columns as well. For example, after ChkLst_RFYes and then
        ''' ChkLst_RFNo are set, both columns keep the values written, and reading ChkLst_RFYes
        ''' still returns the first one.
        ''' </summary>
        Public Property ChkLst_RFYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RFYesColumn), dt760_088.ChkLst_RFYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' To record a single RF answer, a caller must also write the other two RF columns,
                ' because this setter touches only the Yes column.
                SetField(Me(dt760_088.ChkLst_RFYesColumn), value, dt760_088.ChkLst_RFYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RFNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RFNoColumn), dt760_088.ChkLst_RFNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_RFNoColumn), value, dt760_088.ChkLst_RFNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RFUnNec() As String
            Get
                ' The getter returns the helper's result directly, with no caching on the row, so
                ' every read reflects the cell's current value, including changes made through the
                ' table.
                Return GetFieldString(Me(dt760_088.ChkLst_RFUnNecColumn), dt760_088.ChkLst_RFUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_RFUnNecColumn), value, dt760_088.ChkLst_RFUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ISA repeats the RF layout; nothing in this class links ISA to any other group, so
        ''' changing an ISA answer leaves RF and every other check as they were.
        ''' </summary>
        Public Property ChkLst_ISAYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ISAYesColumn), dt760_088.ChkLst_ISAYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_ISAYesColumn), value, dt760_088.ChkLst_ISAYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ISANo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ISANoColumn), dt760_088.ChkLst_ISANoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As with the other setters, the order of calls across the three ISA properties
                ' does not matter to this class, since no setter reads or changes a sibling
                ' column.
                SetField(Me(dt760_088.ChkLst_ISANoColumn), value, dt760_088.ChkLst_ISANoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ISAUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ISAUnNecColumn), dt760_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_ISAUnNecColumn), value, dt760_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FornTemp has bridator own three-way answer. The FTmp_ groups that follow are separate
        ''' columns, so changing FornTemp does not change or clear any of them.
        ''' </summary>
        Public Property ChkLst_FornTempYes() As String
            Get
                ' The column object and the name passed to the helper both come from
                ' dt760_088.ChkLst_FornTempYesColumn, so renaming that column means changing it in
                ' both places in the getter and the setter.
                Return GetFieldString(Me(dt760_088.ChkLst_FornTempYesColumn), dt760_088.ChkLst_FornTempYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornTempYesColumn), value, dt760_088.ChkLst_FornTempYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornTempNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornTempNoColumn), dt760_088.ChkLst_FornTempNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornTempNoColumn), value, dt760_088.ChkLst_FornTempNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornTempUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornTempUnNecColumn), dt760_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornTempUnNecColumn), value, dt760_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FTmp_IRP is read and written the same way as FornTemp, and its values are stored in
        ''' their own cells, not derived from the FornTemp columns.
        ''' </summary>
        Public Property ChkLst_FTmp_IRPYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_IRPYesColumn), dt760_088.ChkLst_FTmp_IRPYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_IRPYesColumn), value, dt760_088.ChkLst_FTmp_IRPYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FTmp_IRPNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_IRPNoColumn), dt760_088.ChkLst_FTmp_IRPNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_IRPNoColumn), value, dt760_088.ChkLst_FTmp_IRPNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FTmp_IRPUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_IRPUnNecColumn), dt760_088.ChkLst_FTmp_IRPUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_IRPUnNecColumn), value, dt760_088.ChkLst_FTmp_IRPUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FTmp_CNM is a second, separate FTmp_ subgroup; its three cells are independent of
        ''' FTmp_IRP as well as of FornTemp.
        ''' </summary>
        Public Property ChkLst_FTmp_CNMYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_CNMYesColumn), dt760_088.ChkLst_FTmp_CNMYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_CNMYesColumn), value, dt760_088.ChkLst_FTmp_CNMYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FTmp_CNMNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_CNMNoColumn), dt760_088.ChkLst_FTmp_CNMNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FTmp_CNMNoColumn), value, dt760_088.ChkLst_FTmp_CNMNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FTmp_CNMUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FTmp_CNMUnNecColumn), dt760_088.ChkLst_FTmp_CNMUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This setter writes only the CNM UnNec column; code that treats FornTemp as a
                ' parent of the FTmp_ groups must keep them in step itself.
                SetField(Me(dt760_088.ChkLst_FTmp_CNMUnNecColumn), value, dt760_088.ChkLst_FTmp_CNMUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forn and FornIRAP follow the same rule as the FornTemp groups. Setting the Forn answers
        ''' leaves the FornIRAP columns as they were.
        ''' </summary>
        Public Property ChkLst_FornYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornYesColumn), dt760_088.ChkLst_FornYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Forn Yes goes through the same two-argument pattern: the current cell for the
                ' old value and the column name for the helper.
                SetField(Me(dt760_088.ChkLst_FornYesColumn), value, dt760_088.ChkLst_FornYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornNoColumn), dt760_088.ChkLst_FornNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornNoColumn), value, dt760_088.ChkLst_FornNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornUnNec() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornUnNecColumn), dt760_088.ChkLst_FornUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornUnNecColumn), value, dt760_088.ChkLst_FornUnNecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FornIRAP has its own Yes, No and UnNec cells, so a reader who wants both the Forn and
        ''' FornIRAP answers has to read six properties.
        ''' </summary>
        Public Property ChkLst_FornIRAPYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornIRAPYesColumn), dt760_088.ChkLst_FornIRAPYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornIRAPYesColumn), value, dt760_088.ChkLst_FornIRAPYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornIRAPNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_FornIRAPNoColumn), dt760_088.ChkLst_FornIRAPNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.ChkLst_FornIRAPNoColumn), value, dt760_088.ChkLst_FornIRAPNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FornIRAPUnNec() As String
            Get
                ' Each getter depends on dt760_088 exposing a Column member of exactly this name;
                ' a group added after this one needs its three columns defined on that table
                ' before properties like these can compile.
                Return GetFieldString(Me(dt760_088.ChkLst_FornIRAPUnNecColumn), dt760_088.ChkLst_FornIRAPUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The last setter follows the same pattern as all the others: read the current
                ' cell, then pass the old value, the new value and the column name to SetField.
                SetField(Me(dt760_088.ChkLst_FornIRAPUnNecColumn), value, dt760_088.ChkLst_FornIRAPUnNecColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
