Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_241
    Inherits DataSetBase

    Partial Public Class _760_241Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each counter column gets two accessors: this read/write one, and a read-only overload
        ''' taking bolNegative. The plain getter always passes False, so CN6 returns exactly what
        ''' CN6(False) returns.
        ''' </summary>
        Public Property CN6() As Long
            Get
                ' Me(column) is the DataRow indexer, so the raw cell value reaches GetFieldlong,
                ' including DBNull for an empty cell. What an empty cell or the sign flag turns
                ' into is decided by GetFieldlong, not here.
                Return GetFieldlong(Me(Me.dt760_241.CN6Column), Me.dt760_241.CN6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go through SetField rather than assigning Me(column) directly, so every
                ' counter shares one write path. New columns should use the same call so they
                ' behave the same way.
                SetField(Me(Me.dt760_241.CN6Column), value, Me.dt760_241.CN6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only and there is no setter taking bolNegative. A value read with
        ''' the flag set can only be written back through the plain CN6 setter, and SetField is
        ''' never given the flag.
        ''' </summary>
        Public ReadOnly Property CN6(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded untouched, so CN6(False) and the plain getter
                ' make the identical call; any difference seen with CN6(True) comes entirely from
                ' how GetFieldlong handles that third argument.
                Return GetFieldlong(Me(Me.dt760_241.CN6Column), Me.dt760_241.CN6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN7 repeats the CN6 pattern. In every accessor the column is fetched from dt760_241 at
        ''' each access rather than kept in the row, so each get or set looks up CN7Column afresh.
        ''' </summary>
        Public Property CN7() As Long
            Get
                ' The cell value and the column name both come from CN7Column. The name travels
                ' alongside because the value alone carries no trace of which column it came from.
                ' When copying a block, every reference must name the same column, or a value
                ' would be read from one column under another's name.
                Return GetFieldlong(Me(Me.dt760_241.CN7Column), Me.dt760_241.CN7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Me(column) is passed as an expression, not a variable. If SetField declares that
                ' parameter ByRef, Visual Basic copies its final value back into the cell through
                ' the DataRow indexer once the call returns.
                SetField(Me(Me.dt760_241.CN7Column), value, Me.dt760_241.CN7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks between the two CN7 properties by argument count: row.CN7 binds to
        ''' the read/write one, and row.CN7(True) binds to this one. Because this one has no setter,
        ''' row.CN7(True) = 3 does not compile.
        ''' </summary>
        Public ReadOnly Property CN7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN7Column), Me.dt760_241.CN7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN8 follows the same layout. The counter properties are independent of each other, so no
        ''' order of calls among them is required.
        ''' </summary>
        Public Property CN8() As Long
            Get
                ' Worked case: after row.CN8 = 5, row.CN8 and row.CN8(False) make the same
                ' GetFieldlong call on the stored cell and so return the same value. Only
                ' row.CN8(True) can differ.
                Return GetFieldlong(Me(Me.dt760_241.CN8Column), Me.dt760_241.CN8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN8Column), value, Me.dt760_241.CN8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN8(ByVal bolNegative As Boolean) As Long
            Get
                ' ColumnName is read each time the getter runs, so if the DataColumn is renamed,
                ' the new name is what GetFieldlong receives.
                Return GetFieldlong(Me(Me.dt760_241.CN8Column), Me.dt760_241.CN8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN9, like each counter here, is typed Long, a 64-bit signed integer. The setter
        ''' therefore accepts any value from -9223372036854775808 through 9223372036854775807.
        ''' Whether the column itself can hold that range depends on its DataType, which this class
        ''' does not set.
        ''' </summary>
        Public Property CN9() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN9Column), Me.dt760_241.CN9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no guard of its own: any Long, including 0 and negative values,
                ' is handed straight to SetField.
                SetField(Me(Me.dt760_241.CN9Column), value, Me.dt760_241.CN9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN9(ByVal bolNegative As Boolean) As Long
            Get
                ' row.CN9(True) and row.CN9 differ only in the third argument passed to
                ' GetFieldlong. Which one a caller wants depends on how that caller treats the
                ' sign, not on the stored value.
                Return GetFieldlong(Me(Me.dt760_241.CN9Column), Me.dt760_241.CN9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN10Abruzzo is bound to bridator own column, separate from CN10 below. Reading or writing one
        ''' never touches the other.
        ''' </summary>
        Public Property CN10Abruzzo() As Long
            Get
                ' Like the other plain getters, it passes False, so reading CN10Abruzzo applies
                ' the sign flag only when the overload below is used.
                Return GetFieldlong(Me(Me.dt760_241.CN10AbruzzoColumn), Me.dt760_241.CN10AbruzzoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN10AbruzzoColumn), value, Me.dt760_241.CN10AbruzzoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN10Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN10AbruzzoColumn), Me.dt760_241.CN10AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN10() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN10Column), Me.dt760_241.CN10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN10Column), value, Me.dt760_241.CN10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN10Column), Me.dt760_241.CN10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN11() As Long
            Get
                ' Each getter evaluates Me(column) on every call and nothing is cached in the row,
                ' so two successive reads see any write made in between.
                Return GetFieldlong(Me(Me.dt760_241.CN11Column), Me.dt760_241.CN11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN11Column), value, Me.dt760_241.CN11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN11(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag shapes only the value returned. The stored cell is the same whichever
                ' overload reads it.
                Return GetFieldlong(Me(Me.dt760_241.CN11Column), Me.dt760_241.CN11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN12() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN12Column), Me.dt760_241.CN12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning the same value twice still makes two SetField calls, because the
                ' setter does not compare the new value with the current cell first.
                SetField(Me(Me.dt760_241.CN12Column), value, Me.dt760_241.CN12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN12Column), Me.dt760_241.CN12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN13() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN13Column), Me.dt760_241.CN13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN13Column), value, Me.dt760_241.CN13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because the flagged overload is read-only, a round trip such as row.CN13 =
        ''' row.CN13(True) writes, through the plain setter, whatever GetFieldlong returned for the
        ''' flag, not the original cell content.
        ''' </summary>
        Public ReadOnly Property CN13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN13Column), Me.dt760_241.CN13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN14_Rip and CN14 are separate columns, as are CN15Old, CN15Rip, CN15DaNI and CN15. Each
        ''' accessor pair reads and writes only the column named in bridator own calls.
        ''' </summary>
        Public Property CN14_Rip() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN14_RipColumn), Me.dt760_241.CN14_RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN14_RipColumn), value, Me.dt760_241.CN14_RipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN14_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN14_RipColumn), Me.dt760_241.CN14_RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN14() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN14Column), Me.dt760_241.CN14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN14Column), value, Me.dt760_241.CN14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN14Column), Me.dt760_241.CN14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN15Old() As Long
            Get
                ' Me(column) is evaluated before GetFieldlong is reached. Reading a cell of a
                ' deleted DataRow through the indexer throws DeletedRowInaccessibleException from
                ' that step, in this getter as in every other.
                Return GetFieldlong(Me(Me.dt760_241.CN15OldColumn), Me.dt760_241.CN15OldColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN15OldColumn), value, Me.dt760_241.CN15OldColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN15Old(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN15OldColumn), Me.dt760_241.CN15OldColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN15Rip() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN15RipColumn), Me.dt760_241.CN15RipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN15RipColumn), value, Me.dt760_241.CN15RipColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN15Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN15RipColumn), Me.dt760_241.CN15RipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN15DaNI() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN15DaNIColumn), Me.dt760_241.CN15DaNIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN15DaNIColumn), value, Me.dt760_241.CN15DaNIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN15DaNI(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN15DaNIColumn), Me.dt760_241.CN15DaNIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN15() As Long
            Get
                ' Reading CN15 gives CN15Column's cell alone. No accessor in this row combines or
                ' sums counters; each returns a single cell.
                Return GetFieldlong(Me(Me.dt760_241.CN15Column), Me.dt760_241.CN15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN15Column), value, Me.dt760_241.CN15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN15Column), Me.dt760_241.CN15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN16() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN16Column), Me.dt760_241.CN16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN16Column), value, Me.dt760_241.CN16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN16Column), Me.dt760_241.CN16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN17_NX55c3, CN17_NX62c1, CN17_NX62c2 and CN17_NX62c3 each map to a distinct column. A
        ''' value set on one is not reflected in the others.
        ''' </summary>
        Public Property CN17_NX55c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX55c3Column), Me.dt760_241.CN17_NX55c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17_NX55c3Column), value, Me.dt760_241.CN17_NX55c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN17_NX55c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX55c3Column), Me.dt760_241.CN17_NX55c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN17_NX62c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX62c1Column), Me.dt760_241.CN17_NX62c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17_NX62c1Column), value, Me.dt760_241.CN17_NX62c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN17_NX62c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX62c1Column), Me.dt760_241.CN17_NX62c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CN17_NX62c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX62c2Column), Me.dt760_241.CN17_NX62c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_241.CN17_NX62c2Column), value, Me.dt760_241.CN17_NX62c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CN17_NX62c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX62c2Column), Me.dt760_241.CN17_NX62c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CN17_NX62c3 has only the read/write property and no overload taking bolNegative, so
        ''' row.CN17_NX62c3(True) does not compile. A flagged reading of this column is not
        ''' available from the row's own properties.
        ''' </summary>
        Public Property CN17_NX62c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_241.CN17_NX62c3Column), Me.dt760_241.CN17_NX62c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with every setter here, the value goes to SetField together with the column's
                ' cell and name, and no flag is involved.
                SetField(Me(Me.dt760_241.CN17_NX62c3Column), value, Me.dt760_241.CN17_NX62c3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
