' Exposes Short-typed counter columns of a _760_100 row as read/write properties, all built the
' same way. Each getter fetches the cell through the DataRow indexer and hands it, with the column
' name, to GetFieldShort. Each setter hands the current cell, the new value and the column name to
' SetField. The wrapper keeps no state of its own: every access goes back to the row's storage
' through a column object taken from dt760_100, so the row must belong to the table that owns
' those columns.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_100Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property must use the column whose name matches bridator own. When a block is copied to
        ''' add a counter, leaving one of the two column references unchanged makes the property
        ''' read or write another section's counter without any error.
        ''' </summary>
        Public Property NumS_CESezII_C() As Short
            Get
                ' The cell is fetched with the DataRow indexer keyed by a DataColumn object. If
                ' that column does not belong to this row's table, the indexer throws
                ' ArgumentException. A row in the Deleted state throws here too, before
                ' GetFieldShort is reached.
                Return GetFieldShort(Me(dt760_100.NumS_CESezII_CColumn), dt760_100.NumS_CESezII_CColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The current cell is read through the same indexer and passed together with the
                ' new value and the column name. Whatever SetField does with the old value
                ' therefore depends on the indexer column and the name column being the same one.
                SetField(Me(dt760_100.NumS_CESezII_CColumn), value, dt760_100.NumS_CESezII_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_TN is the unsuffixed counter of a block followed by the variants SezIII through
        ''' SezVII. Only the column reference changes from one property to the next.
        ''' </summary>
        Public Property NumS_TN() As Short
            Get
                ' The result is typed Short, so callers always receive a value in the range -32768
                ' to 32767, whatever GetFieldShort does with a stored value it cannot return as
                ' such.
                Return GetFieldShort(Me(dt760_100.NumS_TNColumn), dt760_100.NumS_TNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A value outside the Short range cannot reach this setter. For example,
                ' converting 40000 to Short in the caller raises OverflowException under Visual
                ' Basic's default overflow checking, so SetField only ever sees values between
                ' -32768 and 32767.
                SetField(Me(dt760_100.NumS_TNColumn), value, dt760_100.NumS_TNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Both the indexer column and the name column are NumS_TNSezIIIColumn. A new suffix in
        ''' this block needs the same pair renamed together.
        ''' </summary>
        Public Property NumS_TNSezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezIIIColumn), dt760_100.NumS_TNSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_TNSezIIIColumn), value, dt760_100.NumS_TNSezIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter of NumS_TNSezIV each name the column twice, and all four
        ''' references must match.
        ''' </summary>
        Public Property NumS_TNSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezIVColumn), dt760_100.NumS_TNSezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_TNSezIVColumn), value, dt760_100.NumS_TNSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_TNSezV follows the identical pattern. Reading does not change the row, while
        ''' writing goes through SetField with the old cell value alongside.
        ''' </summary>
        Public Property NumS_TNSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezVColumn), dt760_100.NumS_TNSezVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_TNSezVColumn), value, dt760_100.NumS_TNSezVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_TNSezVI sits in the TN block between SezV and SezVII.
        ''' </summary>
        Public Property NumS_TNSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezVIColumn), dt760_100.NumS_TNSezVIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_TNSezVIColumn), value, dt760_100.NumS_TNSezVIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_TNSezVII is the last property of the TN block. The GN block that follows repeats
        ''' the same suffix set.
        ''' </summary>
        Public Property NumS_TNSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_TNSezVIIColumn), dt760_100.NumS_TNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_TNSezVIIColumn), value, dt760_100.NumS_TNSezVIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GN begins a block that mirrors TN: an unsuffixed counter, then SezIII to SezVII,
        ''' each bound to its own GN column.
        ''' </summary>
        Public Property NumS_GN() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNColumn), dt760_100.NumS_GNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GNColumn), value, dt760_100.NumS_GNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A copy from the TN block must have both TN column references replaced with GN ones.
        ''' Replacing only one makes reads and writes go to different columns.
        ''' </summary>
        Public Property NumS_GNSezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezIIIColumn), dt760_100.NumS_GNSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GNSezIIIColumn), value, dt760_100.NumS_GNSezIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GNSezIV maps to NumS_GNSezIVColumn in all four places.
        ''' </summary>
        Public Property NumS_GNSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezIVColumn), dt760_100.NumS_GNSezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GNSezIVColumn), value, dt760_100.NumS_GNSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GNSezV maps to NumS_GNSezVColumn in both accessors.
        ''' </summary>
        Public Property NumS_GNSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezVColumn), dt760_100.NumS_GNSezVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GNSezVColumn), value, dt760_100.NumS_GNSezVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_GNSezVI maps to NumS_GNSezVIColumn in both accessors.
        ''' </summary>
        Public Property NumS_GNSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezVIColumn), dt760_100.NumS_GNSezVIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GNSezVIColumn), value, dt760_100.NumS_GNSezVIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_GNSezVII closes the GN block.
        ''' </summary>
        Public Property NumS_GNSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GNSezVIIColumn), dt760_100.NumS_GNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GNSezVIIColumn), value, dt760_100.NumS_GNSezVIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GC begins a block with the same SezIII to SezVII suffixes as TN and GN, plus one
        ''' more further down.
        ''' </summary>
        Public Property NumS_GC() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCColumn), dt760_100.NumS_GCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCColumn), value, dt760_100.NumS_GCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GCSezIII is bound to the GC column with the same suffix, not to the TN or GN one.
        ''' </summary>
        Public Property NumS_GCSezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezIIIColumn), dt760_100.NumS_GCSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCSezIIIColumn), value, dt760_100.NumS_GCSezIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GCSezIV uses NumS_GCSezIVColumn for both the cell lookup and the name.
        ''' </summary>
        Public Property NumS_GCSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezIVColumn), dt760_100.NumS_GCSezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCSezIVColumn), value, dt760_100.NumS_GCSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GCSezV uses NumS_GCSezVColumn for both the cell lookup and the name.
        ''' </summary>
        Public Property NumS_GCSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezVColumn), dt760_100.NumS_GCSezVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCSezVColumn), value, dt760_100.NumS_GCSezVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_GCSezVI uses NumS_GCSezVIColumn for both the cell lookup and the name.
        ''' </summary>
        Public Property NumS_GCSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezVIColumn), dt760_100.NumS_GCSezVIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCSezVIColumn), value, dt760_100.NumS_GCSezVIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_GCSezVII is followed directly by SezIX, and the properties here define no GC
        ''' counter with a SezVIII suffix.
        ''' </summary>
        Public Property NumS_GCSezVII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezVIIColumn), dt760_100.NumS_GCSezVIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCSezVIIColumn), value, dt760_100.NumS_GCSezVIIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumS_GCSezIX is bound to NumS_GCSezIXColumn and is the only property here with the IX
        ''' suffix.
        ''' </summary>
        Public Property NumS_GCSezIX() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_GCSezIXColumn), dt760_100.NumS_GCSezIXColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_GCSezIXColumn), value, dt760_100.NumS_GCSezIXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_NI begins a block whose variants put an underscore before Sez and run from SezI to
        ''' SezIII. Searching for NumS_NISez finds none of them.
        ''' </summary>
        Public Property NumS_NI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NIColumn), dt760_100.NumS_NIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_NIColumn), value, dt760_100.NumS_NIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property name NumS_NI_SezI matches its column accessor NumS_NI_SezIColumn exactly,
        ''' underscore included.
        ''' </summary>
        Public Property NumS_NI_SezI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NI_SezIColumn), dt760_100.NumS_NI_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_NI_SezIColumn), value, dt760_100.NumS_NI_SezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_NI_SezII uses NumS_NI_SezIIColumn in both accessors.
        ''' </summary>
        Public Property NumS_NI_SezII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NI_SezIIColumn), dt760_100.NumS_NI_SezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_NI_SezIIColumn), value, dt760_100.NumS_NI_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_NI_SezIII is the last NI variant and the highest suffix in that block.
        ''' </summary>
        Public Property NumS_NI_SezIII() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_NI_SezIIIColumn), dt760_100.NumS_NI_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_NI_SezIIIColumn), value, dt760_100.NumS_NI_SezIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_PN begins the final block, whose variants cover only SezIV to SezVI.
        ''' </summary>
        Public Property NumS_PN() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNColumn), dt760_100.NumS_PNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_PNColumn), value, dt760_100.NumS_PNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_PNSezIV is bound to NumS_PNSezIVColumn for both the lookup and the name.
        ''' </summary>
        Public Property NumS_PNSezIV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezIVColumn), dt760_100.NumS_PNSezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_PNSezIVColumn), value, dt760_100.NumS_PNSezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_PNSezV is bound to NumS_PNSezVColumn for both the lookup and the name.
        ''' </summary>
        Public Property NumS_PNSezV() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezVColumn), dt760_100.NumS_PNSezVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_100.NumS_PNSezVColumn), value, dt760_100.NumS_PNSezVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumS_PNSezVI ends the PN block, using the same indexer-then-name pattern as every
        ''' property above.
        ''' </summary>
        Public Property NumS_PNSezVI() As Short
            Get
                Return GetFieldShort(Me(dt760_100.NumS_PNSezVIColumn), dt760_100.NumS_PNSezVIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' As in every setter here, the old cell value is read before SetField runs. A
                ' deleted or detached row's indexer rules therefore apply to writes as well as to
                ' reads.
                SetField(Me(dt760_100.NumS_PNSezVIColumn), value, dt760_100.NumS_PNSezVIColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
