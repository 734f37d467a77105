Partial Public Class ds760_001
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "    Nested Types    "

    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each property pairs one column object with that same column's ColumnName in both bridator
        ''' getter and setter. When copying this pattern for a new field, change both references
        ''' together, or the helper receives a name that does not belong to the value it is given.
        ''' </summary>
        Public Property S_OldN() As [String]
            Get
                ' Me(column) yields the raw stored value, which is DBNull.Value for an empty field
                ' rather than Nothing. Turning that into the returned String is left to
                ' GetFieldString, not to this property.
                Return GetFieldString(Me(dt760_001.S_OldNColumn), dt760_001.S_OldNColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' The setter hands the helper the value currently stored in the column together
                ' with the new one, instead of assigning Me(column) = value directly. All writes
                ' therefore go through the shared base helper, and a direct indexer assignment
                ' here would skip whatever that helper does on write.
                SetField(Me(dt760_001.S_OldNColumn), value, dt760_001.S_OldNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes go through the S_OldPNColumn object rather than a name string, so
        ''' DataRow's indexer takes the column directly instead of looking it up by name in the
        ''' table's column collection on each access.
        ''' </summary>
        Public Property S_OldPN() As [String]
            Get
                ' The name argument is read from ColumnName on every call rather than fixed when
                ' the code is compiled, so if the column is renamed at run time the helper gets
                ' the new name while this property keeps its own.
                Return GetFieldString(Me(dt760_001.S_OldPNColumn), dt760_001.S_OldPNColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' VB evaluates arguments left to right, so the old value is fetched through the
                ' indexer before SetField is entered; if that read throws, SetField never runs and
                ' nothing is written.
                SetField(Me(dt760_001.S_OldPNColumn), value, dt760_001.S_OldPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adding a property like this one needs a matching column member on dt760_001, here
        ''' S_OldXColumn; the property's own name is never passed to either helper, only the
        ''' column's ColumnName.
        ''' </summary>
        Public Property S_OldX() As [String]
            Get
                ' When the row's state is Deleted, DataRow's indexer throws on reading the current
                ' version, so this getter fails before GetFieldString is reached.
                Return GetFieldString(Me(dt760_001.S_OldXColumn), dt760_001.S_OldXColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' The same applies on write: with a deleted row, reading the old value throws
                ' first, so an assignment to a deleted row never gets as far as SetField.
                SetField(Me(dt760_001.S_OldXColumn), value, dt760_001.S_OldXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DataRow's indexer raises ArgumentException when given a column that is not in the row's
        ''' own table, so every column object used here must come from the table this row type
        ''' belongs to.
        ''' </summary>
        Public Property S_OldO() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldOColumn), dt760_001.S_OldOColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' The declared type is String, so assigning Nothing passes Nothing straight to
                ' SetField as the new value; how an absent value is stored is decided in that
                ' helper, not in this setter.
                SetField(Me(dt760_001.S_OldOColumn), value, dt760_001.S_OldOColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldQ() As [String]
            Get
                ' The getter does no trimming, defaulting or caching of its own; every read goes
                ' back to the row through the indexer and returns exactly what GetFieldString
                ' gives.
                Return GetFieldString(Me(dt760_001.S_OldQColumn), dt760_001.S_OldQColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldQColumn), value, dt760_001.S_OldQColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No property in this class reads or writes any column but its own, so assigning one of
        ''' them leaves every other field of the row as it was, as far as this code goes.
        ''' </summary>
        Public Property S_OldU() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldUColumn), dt760_001.S_OldUColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldUColumn), value, dt760_001.S_OldUColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldComp() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldCompColumn), dt760_001.S_OldCompColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldCompColumn), value, dt760_001.S_OldCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Worked example: on a row where this field is empty, assigning "A" makes the setter call
        ''' SetField(DBNull.Value, "A", S_OldVColumn.ColumnName), with the stored DBNull as the
        ''' first argument.
        ''' </summary>
        Public Property S_OldV() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldVColumn), dt760_001.S_OldVColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldVColumn), value, dt760_001.S_OldVColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldZ() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldZColumn), dt760_001.S_OldZColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldZColumn), value, dt760_001.S_OldZColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property checks neither length nor content; a limit such as a string column's
        ''' MaxLength is applied by the DataColumn when the value reaches the row, not here.
        ''' </summary>
        Public Property S_OldTer() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldTerColumn), dt760_001.S_OldTerColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldTerColumn), value, dt760_001.S_OldTerColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldFab() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldFabColumn), dt760_001.S_OldFabColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldFabColumn), value, dt760_001.S_OldFabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_OldAC, S_OldFC and S_OldEC differ in only one letter, and so do their column members;
        ''' a mistyped column reference in a copied block still compiles and quietly binds the
        ''' property to another field.
        ''' </summary>
        Public Property S_OldAC() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldACColumn), dt760_001.S_OldACColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldACColumn), value, dt760_001.S_OldACColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldFC() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldFCColumn), dt760_001.S_OldFCColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldFCColumn), value, dt760_001.S_OldFCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' If both references in this getter or setter are changed to another column, the pair
        ''' stays consistent, but the property then silently reads and writes that other field under
        ''' this name.
        ''' </summary>
        Public Property S_OldEC() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldECColumn), dt760_001.S_OldECColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldECColumn), value, dt760_001.S_OldECColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldTN() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldTNColumn), dt760_001.S_OldTNColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldTNColumn), value, dt760_001.S_OldTNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_OldGN and S_OldGC are separate columns with separate column members; neither property
        ''' falls back on the other when its own field is empty.
        ''' </summary>
        Public Property S_OldGN() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldGNColumn), dt760_001.S_OldGNColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldGNColumn), value, dt760_001.S_OldGNColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldGC() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldGCColumn), dt760_001.S_OldGCColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldGCColumn), value, dt760_001.S_OldGCColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldRJ() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldRJColumn), dt760_001.S_OldRJColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldRJColumn), value, dt760_001.S_OldRJColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading right after a write returns what the row holds at that moment, whatever SetField
        ''' actually stored, which need not be the exact text that was assigned.
        ''' </summary>
        Public Property S_OldCE() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldCEColumn), dt760_001.S_OldCEColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldCEColumn), value, dt760_001.S_OldCEColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldNI() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldNIColumn), dt760_001.S_OldNIColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldNIColumn), value, dt760_001.S_OldNIColumn.ColumnName)
            End Set
        End Property

        Public Property S_OldOS() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldOSColumn), dt760_001.S_OldOSColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldOSColumn), value, dt760_001.S_OldOSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_OldS and S_OldSocNoOp begin with the same letters but use distinct column members,
        ''' S_OldSColumn and S_OldSocNoOpColumn, so the longer name does not share storage with this
        ''' one.
        ''' </summary>
        Public Property S_OldS() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldSColumn), dt760_001.S_OldSColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.S_OldSColumn), value, dt760_001.S_OldSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other property here, this one is typed String whatever the column holds, so
        ''' any parsing of the text is up to the caller.
        ''' </summary>
        Public Property S_OldSocNoOp() As [String]
            Get
                Return GetFieldString(Me(dt760_001.S_OldSocNoOpColumn), dt760_001.S_OldSocNoOpColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' Because the setter takes only String, a caller holding a number or date must
                ' turn it into text before assigning; this setter converts nothing itself.
                SetField(Me(dt760_001.S_OldSocNoOpColumn), value, dt760_001.S_OldSocNoOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The M_ properties use the same helpers and the same column-plus-name pairing as the S_
        ''' properties; the prefix changes nothing in how values are read or written.
        ''' </summary>
        Public Property M_OldNF() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldNFColumn), dt760_001.M_OldNFColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldNFColumn), value, dt760_001.M_OldNFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each M_ getter has the same ordering as the S_ ones: the indexer read is evaluated
        ''' before GetFieldString is called, so an invalid row state fails on that read.
        ''' </summary>
        Public Property M_OldNX() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldNXColumn), dt760_001.M_OldNXColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldNXColumn), value, dt760_001.M_OldNXColumn.ColumnName)
            End Set
        End Property

        Public Property M_OldNR() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldNRColumn), dt760_001.M_OldNRColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldNRColumn), value, dt760_001.M_OldNRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' M_OldNE and M_OldNC follow the exact two-line pattern of the rest; a new M_ property
        ''' needs its column member on dt760_001 and that member used in both the getter and the
        ''' setter.
        ''' </summary>
        Public Property M_OldNE() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldNEColumn), dt760_001.M_OldNEColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldNEColumn), value, dt760_001.M_OldNEColumn.ColumnName)
            End Set
        End Property

        Public Property M_OldNC() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldNCColumn), dt760_001.M_OldNCColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldNCColumn), value, dt760_001.M_OldNCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' M_OldMF, M_OldMX and M_OldMR each read and write only their own column object; none of
        ''' them reads the M_OldN columns declared above.
        ''' </summary>
        Public Property M_OldMF() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldMFColumn), dt760_001.M_OldMFColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldMFColumn), value, dt760_001.M_OldMFColumn.ColumnName)
            End Set
        End Property

        Public Property M_OldMX() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldMXColumn), dt760_001.M_OldMXColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt760_001.M_OldMXColumn), value, dt760_001.M_OldMXColumn.ColumnName)
            End Set
        End Property

        Public Property M_OldMR() As [String]
            Get
                Return GetFieldString(Me(dt760_001.M_OldMRColumn), dt760_001.M_OldMRColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' As in every setter here, the value currently stored is read and passed along
                ' even when it equals the new value; the property never skips the call to
                ' SetField.
                SetField(Me(dt760_001.M_OldMRColumn), value, dt760_001.M_OldMRColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
