Partial Public Class ds760_001
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Each property exposes one column as a String. Reads go through GetFieldString and writes
        ''' go through SetField from the base row, with no other logic around them. The getter
        ''' always hands the helper the raw stored value, which may be DBNull. Any conversion or
        ''' check therefore belongs to the helper and not to this class. A new column added here
        ''' should copy this exact shape so it is read and written the same way as the others.
        ''' </summary>
        Public Property M_OldME() As String
            Get
                ' Indexing the row by a DataColumn requires that column to belong to this row's
                ' table; otherwise ADO.NET throws ArgumentException. The column's ColumnName is
                ' passed as a separate argument. Both arguments must refer to the same column,
                ' because nothing in this call checks that they match. Every accessor below
                ' repeats this pair, so a copy-paste slip in either half would pass one column's
                ' value to the helper under another column's name.
                Return GetFieldString(Me(dt760_001.M_OldMEColumn), dt760_001.M_OldMEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Before SetField stores anything, the indexer reads the column's current value
                ' and passes it as the first argument. So the helper always sees the old value and
                ' the new one together. On a row in the Deleted state that read throws
                ' DeletedRowInaccessibleException, so no property can be set on a deleted row.
                SetField(Me(dt760_001.M_OldMEColumn), Value, dt760_001.M_OldMEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' M_OldMC reads and writes only M_OldMCColumn, so setting it leaves every other column of
        ''' the row as this code found it.
        ''' </summary>
        Public Property M_OldMC() As String
            Get
                ' With no version argument, the indexer returns the Proposed value while the row
                ' is inside BeginEdit and the Current value otherwise. During an edit, the helper
                ' therefore receives the pending value, not the last accepted one.
                Return GetFieldString(Me(dt760_001.M_OldMCColumn), dt760_001.M_OldMCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Inside an edit, the first argument is the Proposed value. After two sets in the
                ' same edit, the helper receives the first set's string as the old value, not the
                ' value stored before the edit began.
                SetField(Me(dt760_001.M_OldMCColumn), Value, dt760_001.M_OldMCColumn.ColumnName)
            End Set
        End Property

        Public Property M_OldCC() As String
            Get
                ' Reading a Deleted row also throws DeletedRowInaccessibleException. Such a row
                ' has no Current version, which is what the indexer reads by default, so this
                ' getter cannot be used to look at a deleted row's data.
                Return GetFieldString(Me(dt760_001.M_OldCCColumn), dt760_001.M_OldCCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The indexer read comes before SetField and can throw, so a failed read means
                ' SetField is never entered and this call changes nothing in the row.
                SetField(Me(dt760_001.M_OldCCColumn), Value, dt760_001.M_OldCCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property is typed String whatever the column's DataType is. Nothing here converts,
        ''' so any gap between the declared type and the stored type must be bridged inside
        ''' GetFieldString and SetField.
        ''' </summary>
        Public Property M_OldCN() As String
            Get
                Return GetFieldString(Me(dt760_001.M_OldCNColumn), dt760_001.M_OldCNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Value is forwarded exactly as given, including Nothing or an empty string.
                ' Whether either one ends up as DBNull is decided by SetField, not by this setter.
                SetField(Me(dt760_001.M_OldCNColumn), Value, dt760_001.M_OldCNColumn.ColumnName)
            End Set
        End Property

        Public Property M_OldCK() As String
            Get
                ' The name argument is read from ColumnName at the moment of the call rather than
                ' written into the code. Renaming the DataColumn changes what the helper receives
                ' without any edit here.
                Return GetFieldString(Me(dt760_001.M_OldCKColumn), dt760_001.M_OldCKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Indexing by the DataColumn object rather than by its name avoids a lookup in the
                ' table's column collection on every access.
                SetField(Me(dt760_001.M_OldCKColumn), Value, dt760_001.M_OldCKColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both accessors of M_OldCS use M_OldCSColumn. When adding or renaming a property, keep
        ''' the property stem and the ColumnName member stem identical in all four places.
        ''' </summary>
        Public Property M_OldCS() As String
            Get
                Return GetFieldString(Me(dt760_001.M_OldCSColumn), dt760_001.M_OldCSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.M_OldCSColumn), Value, dt760_001.M_OldCSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_OldIE opens the group of properties whose names begin with E_Old. They use the same
        ''' get and set shape as the M_Old group, so everything said about those applies here
        ''' unchanged.
        ''' </summary>
        Public Property E_OldIE() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldIEColumn), dt760_001.E_OldIEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldIEColumn), Value, dt760_001.E_OldIEColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldA() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldAColumn), dt760_001.E_OldAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldAColumn), Value, dt760_001.E_OldAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_OldB, like its neighbours with one-letter suffixes, is bound only by its column
        ''' member. The suffix letter carries no meaning in this code beyond matching that member.
        ''' </summary>
        Public Property E_OldB() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldBColumn), dt760_001.E_OldBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldBColumn), Value, dt760_001.E_OldBColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldC() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldCColumn), dt760_001.E_OldCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldCColumn), Value, dt760_001.E_OldCColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldD() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldDColumn), dt760_001.E_OldDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' In the setter, the column reference is used twice: once for the indexer read and
                ' once for ColumnName. Both must name E_OldDColumn, or the old value and the
                ' reported name will come from different columns.
                SetField(Me(dt760_001.E_OldDColumn), Value, dt760_001.E_OldDColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldE() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldEColumn), dt760_001.E_OldEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldEColumn), Value, dt760_001.E_OldEColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldF() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldFColumn), dt760_001.E_OldFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldFColumn), Value, dt760_001.E_OldFColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldG() As String
            Get
                ' The getter only passes values through; what the caller gets for a DBNull cell
                ' depends entirely on GetFieldString.
                Return GetFieldString(Me(dt760_001.E_OldGColumn), dt760_001.E_OldGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldGColumn), Value, dt760_001.E_OldGColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldH() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldHColumn), dt760_001.E_OldHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldHColumn), Value, dt760_001.E_OldHColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldI() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldIColumn), dt760_001.E_OldIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldIColumn), Value, dt760_001.E_OldIColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldK() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldKColumn), dt760_001.E_OldKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldKColumn), Value, dt760_001.E_OldKColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldL() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldLColumn), dt760_001.E_OldLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldLColumn), Value, dt760_001.E_OldLColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldM() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldMColumn), dt760_001.E_OldMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldMColumn), Value, dt760_001.E_OldMColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldN() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldNColumn), dt760_001.E_OldNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldNColumn), Value, dt760_001.E_OldNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_OldPN has a two-letter suffix but no other difference. It uses E_OldPNColumn in both
        ''' accessors exactly as the one-letter properties use theirs.
        ''' </summary>
        Public Property E_OldPN() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldPNColumn), dt760_001.E_OldPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldPNColumn), Value, dt760_001.E_OldPNColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldX() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldXColumn), dt760_001.E_OldXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldXColumn), Value, dt760_001.E_OldXColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldO() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldOColumn), dt760_001.E_OldOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning the value the column already holds still goes through SetField.
                ' Whether an unchanged value is skipped is left to that helper.
                SetField(Me(dt760_001.E_OldOColumn), Value, dt760_001.E_OldOColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldQ() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldQColumn), dt760_001.E_OldQColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldQColumn), Value, dt760_001.E_OldQColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldZ() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldZColumn), dt760_001.E_OldZColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldZColumn), Value, dt760_001.E_OldZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_OldProOneri is longer than its neighbours but follows the identical pattern. It is
        ''' bound to E_OldProOneriColumn in both the getter and the setter.
        ''' </summary>
        Public Property E_OldProOneri() As String
            Get
                ' The name passed here is whatever E_OldProOneriColumn.ColumnName holds, which
                ' need not match the property's own name.
                Return GetFieldString(Me(dt760_001.E_OldProOneriColumn), dt760_001.E_OldProOneriColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldProOneriColumn), Value, dt760_001.E_OldProOneriColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldT() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldTColumn), dt760_001.E_OldTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldTColumn), Value, dt760_001.E_OldTColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldU() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldUColumn), dt760_001.E_OldUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldUColumn), Value, dt760_001.E_OldUColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldW() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldWColumn), dt760_001.E_OldWColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldWColumn), Value, dt760_001.E_OldWColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' E_OldAC and E_OldFC close the class and add no logic of their own. Both rely on the same
        ''' column-and-name pairing as every property above.
        ''' </summary>
        Public Property E_OldAC() As String
            Get
                Return GetFieldString(Me(dt760_001.E_OldACColumn), dt760_001.E_OldACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.E_OldACColumn), Value, dt760_001.E_OldACColumn.ColumnName)
            End Set
        End Property

        Public Property E_OldFC() As String
            Get
                ' If E_OldFCColumn belonged to another table, the indexer would fail before
                ' GetFieldString ran. The helper never sees a value from a foreign column.
                Return GetFieldString(Me(dt760_001.E_OldFCColumn), dt760_001.E_OldFCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with every setter in this class, this one returns nothing and reports no
                ' result. Any rejection of the new value has to surface as an exception from
                ' SetField.
                SetField(Me(dt760_001.E_OldFCColumn), Value, dt760_001.E_OldFCColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
