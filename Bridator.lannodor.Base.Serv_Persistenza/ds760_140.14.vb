Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every amount follows the same pattern: a read-write property plus a read-only overload
        ''' of the same name that takes bolNegative. The plain getter always passes False, so
        ''' S_EccIres returns the same as S_EccIres(False). Values are 64-bit Long, so amounts
        ''' beyond the Integer range are kept whole.
        ''' </summary>
        Public Property S_EccIres() As Long
            Get
                ' The column object indexes the row, and bridator ColumnName is passed alongside. Both
                ' must refer to the same column, or the value read and the name given to
                ' GetFieldlong disagree.
                Return GetFieldlong(Me(dt760_140.S_EccIresColumn), dt760_140.S_EccIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the same column and name as the getter, so reads and writes stay
                ' on one column. There is no bolNegative on this path; the flag exists only on
                ' reads.
                SetField(Me(dt760_140.S_EccIresColumn), Value, dt760_140.S_EccIresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload for callers that need bolNegative set to True. With False it gives exactly what
        ''' the plain getter gives.
        ''' </summary>
        Public ReadOnly Property S_EccIres(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight to GetFieldlong as the third argument; this is
                ' the only difference from the plain getter, so any effect of True is decided
                ' inside GetFieldlong.
                Return GetFieldlong(Me(dt760_140.S_EccIresColumn), dt760_140.S_EccIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Separate column from S_EccIres, so the two amounts are stored and read independently.
        ''' </summary>
        Public Property S_EccIres_c2() As Long
            Get
                ' dt760_140 supplies every column object used here, so it must be set before any
                ' amount is read or written, or each access fails with a NullReferenceException.
                Return GetFieldlong(Me(dt760_140.S_EccIres_c2Column), dt760_140.S_EccIres_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing S_EccIres_c2 touches only its own column: setting it to 500 leaves
                ' S_EccIres at whatever it held before.
                SetField(Me(dt760_140.S_EccIres_c2Column), Value, dt760_140.S_EccIres_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks the overload by its argument list, so row.S_EccIres_c2 uses the
        ''' read-write property and row.S_EccIres_c2(True) uses this one.
        ''' </summary>
        Public ReadOnly Property S_EccIres_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Because this overload is ReadOnly, row.S_EccIres_c2(True) = 5 does not compile,
                ' and any write must go through the parameterless form.
                Return GetFieldlong(Me(dt760_140.S_EccIres_c2Column), dt760_140.S_EccIres_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PN6 amounts come in pairs, a da and a Quo property for each suffix (RH18, RL4c3,
        ''' RH23, RL4c9). Each has bridator own column, and no property here derives one member of a pair
        ''' from the other.
        ''' </summary>
        Public Property PN6_S_daRH18() As Long
            Get
                ' The name is read from ColumnName at call time rather than written as a literal,
                ' so renaming the column on the table keeps the name passed here in step with it.
                Return GetFieldlong(Me(dt760_140.PN6_S_daRH18Column), dt760_140.PN6_S_daRH18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Nothing here checks that daRH18 and QuoRH18 agree, and writing one never updates
                ' the other.
                SetField(Me(dt760_140.PN6_S_daRH18Column), Value, dt760_140.PN6_S_daRH18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column reference, its ColumnName and the setter's column must all name
        ''' PN6_S_daRH18Column. A copied block with one reference left unchanged would read one
        ''' column while reporting another's name.
        ''' </summary>
        Public ReadOnly Property PN6_S_daRH18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_daRH18Column), dt760_140.PN6_S_daRH18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_QuoRH18() As Long
            Get
                ' The Quo member of the RH18 pair uses the same read path as the da member, with
                ' only the column object changed.
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRH18Column), dt760_140.PN6_S_QuoRH18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a Long, so an Integer argument widens without loss. A value such as
                ' 3,000,000,000, which is above Integer.MaxValue (2,147,483,647), is still stored
                ' whole.
                SetField(Me(dt760_140.PN6_S_QuoRH18Column), Value, dt760_140.PN6_S_QuoRH18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_QuoRH18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRH18Column), dt760_140.PN6_S_QuoRH18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_daRL4c3() As Long
            Get
                ' The RL4c3 suffix follows the RH18 layout exactly. Adding another pair means
                ' adding four properties, two per member, each bound to its own column.
                Return GetFieldlong(Me(dt760_140.PN6_S_daRL4c3Column), dt760_140.PN6_S_daRL4c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN6_S_daRL4c3Column), Value, dt760_140.PN6_S_daRL4c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_daRL4c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This passes bolNegative unchanged, so PN6_S_daRL4c3(False) and PN6_S_daRL4c3
                ' return the same value for the same row.
                Return GetFieldlong(Me(dt760_140.PN6_S_daRL4c3Column), dt760_140.PN6_S_daRL4c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_QuoRL4c3() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRL4c3Column), dt760_140.PN6_S_QuoRL4c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter hands the column object, the new value and the column name to
                ' SetField, in that order, which is a different order from GetFieldlong.
                SetField(Me(dt760_140.PN6_S_QuoRL4c3Column), Value, dt760_140.PN6_S_QuoRL4c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_QuoRL4c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRL4c3Column), dt760_140.PN6_S_QuoRL4c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_daRH23() As Long
            Get
                ' Me(...) is the row's default indexer keyed by the column object, so the lookup
                ' does not depend on the column's position in the table.
                Return GetFieldlong(Me(dt760_140.PN6_S_daRH23Column), dt760_140.PN6_S_daRH23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN6_S_daRH23Column), Value, dt760_140.PN6_S_daRH23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_daRH23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_daRH23Column), dt760_140.PN6_S_daRH23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_QuoRH23() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRH23Column), dt760_140.PN6_S_QuoRH23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing PN6_S_QuoRH23 leaves PN6_S_daRH23 unchanged; any relation between the
                ' two is not kept by this class.
                SetField(Me(dt760_140.PN6_S_QuoRH23Column), Value, dt760_140.PN6_S_QuoRH23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_QuoRH23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRH23Column), dt760_140.PN6_S_QuoRH23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_daRL4c9() As Long
            Get
                ' The RL4c9 pair is the last of the PN6 group; it closes the set of four suffixes
                ' listed in the summary above.
                Return GetFieldlong(Me(dt760_140.PN6_S_daRL4c9Column), dt760_140.PN6_S_daRL4c9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN6_S_daRL4c9Column), Value, dt760_140.PN6_S_daRL4c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_daRL4c9(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every read-only overload here, there is no paired setter, so the flag
                ' influences only how a stored value is returned, never what is stored.
                Return GetFieldlong(Me(dt760_140.PN6_S_daRL4c9Column), dt760_140.PN6_S_daRL4c9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PN6_S_QuoRL4c9() As Long
            Get
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRL4c9Column), dt760_140.PN6_S_QuoRL4c9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.PN6_S_QuoRL4c9Column), Value, dt760_140.PN6_S_QuoRL4c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN6_S_QuoRL4c9(ByVal bolNegative As Boolean) As Long
            Get
                ' The Quo member passes bolNegative through unchanged, just like the da member, so
                ' callers can treat the two members of a pair alike.
                Return GetFieldlong(Me(dt760_140.PN6_S_QuoRL4c9Column), dt760_140.PN6_S_QuoRL4c9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _P amounts from here on follow the same pattern. A new amount needs a matching
        ''' column on _760_140DataTable and both property forms, with the plain getter passing
        ''' False.
        ''' </summary>
        Public Property ReddTerr_P() As Long
            Get
                ' ReddTerr_P starts the _P group; it uses GetFieldlong with False, exactly as the
                ' earlier amounts do.
                Return GetFieldlong(Me(dt760_140.ReddTerr_PColumn), dt760_140.ReddTerr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.ReddTerr_PColumn), Value, dt760_140.ReddTerr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTerr_P(ByVal bolNegative As Boolean) As Long
            Get
                ' The _P overloads differ from their plain getters only in the third argument, so
                ' a caller that always passes False could use the plain property instead.
                Return GetFieldlong(Me(dt760_140.ReddTerr_PColumn), dt760_140.ReddTerr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFabb_P() As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddFabb_PColumn), dt760_140.ReddFabb_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.ReddFabb_PColumn), Value, dt760_140.ReddFabb_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFabb_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddFabb_PColumn), dt760_140.ReddFabb_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddEntiContPub_P() As Long
            Get
                ' The column object and its ColumnName must both be ReddEntiContPub_PColumn; a
                ' copy-edit that changes only one of them reads one field under another's name.
                Return GetFieldlong(Me(dt760_140.ReddEntiContPub_PColumn), dt760_140.ReddEntiContPub_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.ReddEntiContPub_PColumn), Value, dt760_140.ReddEntiContPub_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddEntiContPub_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddEntiContPub_PColumn), dt760_140.ReddEntiContPub_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddAllAgr_P() As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddAllAgr_PColumn), dt760_140.ReddAllAgr_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each _P setter writes to a single column, so setting several _P amounts means
                ' one call for each, with no combined update in this class.
                SetField(Me(dt760_140.ReddAllAgr_PColumn), Value, dt760_140.ReddAllAgr_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddAllAgr_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddAllAgr_PColumn), dt760_140.ReddAllAgr_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddArtProf_P() As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddArtProf_PColumn), dt760_140.ReddArtProf_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.ReddArtProf_PColumn), Value, dt760_140.ReddArtProf_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddArtProf_P(ByVal bolNegative As Boolean) As Long
            Get
                ' The getter reads the row's current field through the indexer each time and keeps
                ' no cached copy, so a value written through the setter shows up on the next read.
                Return GetFieldlong(Me(dt760_140.ReddArtProf_PColumn), dt760_140.ReddArtProf_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImpContOrd_P() As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddImpContOrd_PColumn), dt760_140.ReddImpContOrd_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.ReddImpContOrd_PColumn), Value, dt760_140.ReddImpContOrd_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpContOrd_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddImpContOrd_PColumn), dt760_140.ReddImpContOrd_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddImpContSemp_P() As Long
            Get
                ' ReddImpContSemp_P is stored apart from ReddImpContOrd_P; setting one to 1000
                ' does not alter the other.
                Return GetFieldlong(Me(dt760_140.ReddImpContSemp_PColumn), dt760_140.ReddImpContSemp_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_140.ReddImpContSemp_PColumn), Value, dt760_140.ReddImpContSemp_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddImpContSemp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddImpContSemp_PColumn), dt760_140.ReddImpContSemp_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddPartecip_P() As Long
            Get
                Return GetFieldlong(Me(dt760_140.ReddPartecip_PColumn), dt760_140.ReddPartecip_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' ReddPartecip_P is the last amount on the row; a new amount placed after it needs
                ' its column on the table and both property forms, as the summary above describes.
                SetField(Me(dt760_140.ReddPartecip_PColumn), Value, dt760_140.ReddPartecip_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddPartecip_P(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag passes through unchanged, so ReddPartecip_P(False) matches the plain
                ' ReddPartecip_P getter for the same row.
                Return GetFieldlong(Me(dt760_140.ReddPartecip_PColumn), dt760_140.ReddPartecip_PColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
