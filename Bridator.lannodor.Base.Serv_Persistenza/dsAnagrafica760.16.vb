Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property pairs one text flag with the table column of the same name plus the
        ''' "Column" suffix, and all of them follow this exact pattern. The getter and setter must
        ''' name the same column: a copied block with only one side edited would read one flag while
        ''' writing another. A new flag needs bridator column property on _760_088DataTable first, or the
        ''' row property will not compile.
        ''' </summary>
        Public Property E_RichG() As String
            Get
                ' The raw value from the row indexer goes straight to GetFieldString along with
                ' the column name, and no DBNull check is done here, so any conversion of a
                ' missing value is left to that helper. The indexer with only a column reads the
                ' default row version, and on a deleted row it throws
                ' DeletedRowInaccessibleException.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichGColumn), Me.dt760_088.E_RichGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The stored value is read through the indexer before SetField runs, so the helper
                ' receives the old value, the new value and the column name together. Because that
                ' read happens while the arguments are evaluated, assigning to a deleted row
                ' throws before anything is written.
                Me.SetField(Me(Me.dt760_088.E_RichGColumn), value, Me.dt760_088.E_RichGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_RichTR reads and writes only E_RichTRColumn, and no property in this class touches
        ''' another property's column, so flags can be assigned in any order and the row ends up the
        ''' same.
        ''' </summary>
        Public Property E_RichTR() As String
            Get
                ' The DataColumn overload of the row indexer throws ArgumentException when the
                ' column belongs to a different table, so the column reached through dt760_088 has
                ' to come from this row's own table.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichTRColumn), Me.dt760_088.E_RichTRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The name passed to SetField is read from the column object rather than written
                ' as a literal, so renaming the column in the table changes what the helper
                ' receives without any edit here.
                Me.SetField(Me(Me.dt760_088.E_RichTRColumn), value, Me.dt760_088.E_RichTRColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichOP() As String
            Get
                ' Inside a BeginEdit block the default version is the proposed one, so this getter
                ' returns a value written during the edit before EndEdit commits it, and after
                ' CancelEdit it returns the current value again.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichOPColumn), Me.dt760_088.E_RichOPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is passed on exactly as given, with no trimming, case change or length
                ' check in this property, so any limit on the text rests on SetField or on the
                ' column's own settings.
                Me.SetField(Me(Me.dt760_088.E_RichOPColumn), value, Me.dt760_088.E_RichOPColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichH() As String
            Get
                ' The row class caches nothing: every read goes through dt760_088 and the indexer,
                ' so a value written straight through the indexer elsewhere is seen on the next
                ' read.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichHColumn), Me.dt760_088.E_RichHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing value is handed to SetField unchanged; whether it is stored as DBNull
                ' or as text is decided inside that helper, not here.
                Me.SetField(Me(Me.dt760_088.E_RichHColumn), value, Me.dt760_088.E_RichHColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichI() As String
            Get
                ' Indexing by the DataColumn object skips the by-name lookup that the String
                ' overload of the indexer would do on every call.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichIColumn), Me.dt760_088.E_RichIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The old value is read even when the new one is identical, so an assignment that
                ' changes nothing still does both the indexer read and the SetField call.
                Me.SetField(Me(Me.dt760_088.E_RichIColumn), value, Me.dt760_088.E_RichIColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichK() As String
            Get
                ' The result is whatever GetFieldString returns; this getter substitutes no
                ' default text when the column holds nothing.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichKColumn), Me.dt760_088.E_RichKColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A write made through the row indexer instead of this property does not pass
                ' through SetField, so whatever that helper does on assignment does not happen for
                ' it.
                Me.SetField(Me(Me.dt760_088.E_RichKColumn), value, Me.dt760_088.E_RichKColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichL() As String
            Get
                ' Arguments are evaluated left to right, so the stored value is fetched before the
                ' column name is read, and both come from the same column object.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichLColumn), Me.dt760_088.E_RichLColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the value read through the default version, so during an open edit
                ' the "old" value it receives is the proposed one, not the committed one.
                Me.SetField(Me(Me.dt760_088.E_RichLColumn), value, Me.dt760_088.E_RichLColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichM() As String
            Get
                ' The property is declared As String whatever the column's DataType is; turning
                ' the raw Object from the indexer into text is left to GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichMColumn), Me.dt760_088.E_RichMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichMColumn), value, Me.dt760_088.E_RichMColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichN() As String
            Get
                ' Only the default version is read here; the value as it stood at the last
                ' AcceptChanges can be reached with the indexer overload that takes
                ' DataRowVersion.Original.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichNColumn), Me.dt760_088.E_RichNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichNColumn), value, Me.dt760_088.E_RichNColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichPN() As String
            Get
                ' Once a deleted row has been accepted and removed from its table, this read
                ' throws RowNotInTableException rather than returning a value.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichPNColumn), Me.dt760_088.E_RichPNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every argument is built from E_RichPNColumn, so the old value, the new value and
                ' the name SetField receives all refer to one column.
                Me.SetField(Me(Me.dt760_088.E_RichPNColumn), value, Me.dt760_088.E_RichPNColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichX() As String
            Get
                ' dt760_088 is reached twice in this getter, once for the indexer and once for the
                ' name, and both reads must land on the same column property.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichXColumn), Me.dt760_088.E_RichXColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter returns nothing and reads nothing back, so a caller that needs the
                ' stored form has to read E_RichX again after assigning it.
                Me.SetField(Me(Me.dt760_088.E_RichXColumn), value, Me.dt760_088.E_RichXColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichOColumn), Me.dt760_088.E_RichOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichOColumn), value, Me.dt760_088.E_RichOColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichQ() As String
            Get
                ' Because the property is typed String, callers compare this flag as text; the
                ' property itself does no parsing into Boolean or numbers.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichQColumn), Me.dt760_088.E_RichQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichQColumn), value, Me.dt760_088.E_RichQColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichZColumn), Me.dt760_088.E_RichZColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Nothing here calls BeginEdit or EndEdit, so an assignment outside an explicit
                ' edit block is not grouped with assignments to other flags.
                Me.SetField(Me(Me.dt760_088.E_RichZColumn), value, Me.dt760_088.E_RichZColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichProOneri() As String
            Get
                ' Like the single-letter flags, E_RichProOneri reads the default version, so the
                ' same edit and deletion rules apply to it.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichProOneriColumn), Me.dt760_088.E_RichProOneriColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichProOneriColumn), value, Me.dt760_088.E_RichProOneriColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichTColumn), Me.dt760_088.E_RichTColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichTColumn), value, Me.dt760_088.E_RichTColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichUColumn), Me.dt760_088.E_RichUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter evaluates the old value first, so on a row removed from its table the
                ' assignment fails before SetField is reached.
                Me.SetField(Me(Me.dt760_088.E_RichUColumn), value, Me.dt760_088.E_RichUColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichWColumn), Me.dt760_088.E_RichWColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichWColumn), value, Me.dt760_088.E_RichWColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichACColumn), Me.dt760_088.E_RichACColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichACColumn), value, Me.dt760_088.E_RichACColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichFC() As String
            Get
                ' GetFieldString receives the column name with the value, so any message or lookup
                ' it builds can name E_RichFCColumn without this getter passing more.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichFCColumn), Me.dt760_088.E_RichFCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichFCColumn), value, Me.dt760_088.E_RichFCColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichCEColumn), Me.dt760_088.E_RichCEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichCEColumn), value, Me.dt760_088.E_RichCEColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichCompColumn), Me.dt760_088.E_RichCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' E_RichComp writes only its own column; although the name looks like the E_Comp
                ' properties below, no value is shared between them.
                Me.SetField(Me(Me.dt760_088.E_RichCompColumn), value, Me.dt760_088.E_RichCompColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichVO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichVOColumn), Me.dt760_088.E_RichVOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichVOColumn), value, Me.dt760_088.E_RichVOColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichDI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichDIColumn), Me.dt760_088.E_RichDIColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichDIColumn), value, Me.dt760_088.E_RichDIColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichAcconti() As String
            Get
                ' E_RichAcconti follows the same order as the other getters: the indexer read
                ' first, then the column name.
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichAccontiColumn), Me.dt760_088.E_RichAccontiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichAccontiColumn), value, Me.dt760_088.E_RichAccontiColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichDirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichDirCamColumn), Me.dt760_088.E_RichDirCamColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_RichDirCamColumn), value, Me.dt760_088.E_RichDirCamColumn.ColumnName)
            End Set
        End Property

        Public Property E_RichSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_RichSocNoOpColumn), Me.dt760_088.E_RichSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' E_RichSocNoOp stores whatever text is given; nothing here limits it to a fixed
                ' set of flag values.
                Me.SetField(Me(Me.dt760_088.E_RichSocNoOpColumn), value, Me.dt760_088.E_RichSocNoOpColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompIE() As String
            Get
                ' E_CompIE uses the same getter pattern as the E_Rich properties, reading only
                ' E_CompIEColumn.
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIEColumn), Me.dt760_088.E_CompIEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.E_CompIEColumn), value, Me.dt760_088.E_CompIEColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompAColumn), Me.dt760_088.E_CompAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter of E_CompA reads its old value through the same indexer, so the
                ' deleted-row rule for assignments holds here too.
                Me.SetField(Me(Me.dt760_088.E_CompAColumn), value, Me.dt760_088.E_CompAColumn.ColumnName)
            End Set
        End Property

        Public Property E_CompB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompBColumn), Me.dt760_088.E_CompBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' E_CompB is the last pair in this class; a new flag added after it needs its
                ' getter and setter to name the same new column.
                Me.SetField(Me(Me.dt760_088.E_CompBColumn), value, Me.dt760_088.E_CompBColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
