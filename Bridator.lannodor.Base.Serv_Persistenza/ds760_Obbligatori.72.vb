Imports System.Xml.Serialization

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' The flagged overloads pass bolNegative straight to GetFieldlong. This lets the same
        ''' stored amount be read in either sign without touching the row.
        ''' </summary>
        Public ReadOnly Property Q11S_Cred(ByVal bolNegative As Boolean) As Int64
            Get
                ' Me.Item is indexed by the column object, while the name is passed separately.
                ' Both must come from the same column, or GetFieldlong gets a value from one field
                ' and the name of another.
                Return GetFieldlong(Me.Item(dt760_032.Q11S_CredColumn), dt760_032.Q11S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False, so Q11S_Rimb and Q11S_Rimb(False) return
        ''' the same value. If the column changes, the two overloads must change together.
        ''' </summary>
        Public Property Q11S_Rimb As Int64
            Get
                ' The getter takes all three arguments to GetFieldlong from a single column: the
                ' cell's current content, looked up through the DataRow indexer by column object,
                ' then that column's name, then a fixed False for the sign flag.
                Return GetFieldlong(Me.Item(dt760_032.Q11S_RimbColumn), dt760_032.Q11S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value is stored exactly as given, because the sign flag exists only on
                ' reads. A caller that wants a negative amount stored must negate it before
                ' assigning.
                SetField(Me.Item(dt760_032.Q11S_RimbColumn), value, dt760_032.Q11S_RimbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged form has no setter, so assignments must go through the parameterless
        ''' Q11S_Rimb.
        ''' </summary>
        Public ReadOnly Property Q11S_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                ' This uses the same column lookup as the parameterless getter above. Only the
                ' third argument differs, so any difference between the two reads comes from what
                ' GetFieldlong does with bolNegative.
                Return GetFieldlong(Me.Item(dt760_032.Q11S_RimbColumn), dt760_032.Q11S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount follows the same pattern: a read-write property that reads with False, plus
        ''' a read-only overload that takes the sign flag. When adding a column, add both.
        ''' </summary>
        Public Property Q11S_Comp As Int64
            Get
                ' Q11S_Comp(False) calls GetFieldlong with exactly these arguments, so callers can
                ' use either form when they want no sign change.
                Return GetFieldlong(Me.Item(dt760_032.Q11S_CompColumn), dt760_032.Q11S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField takes its arguments in a different order from GetFieldlong: the cell's
                ' current content first, then the new Int64, then the column name. When copying
                ' this pattern, start from another setter rather than from a getter, so the value
                ' and the current cell don't trade places.
                SetField(Me.Item(dt760_032.Q11S_CompColumn), value, dt760_032.Q11S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload only when an argument list is given. A plain row.Q11S_Comp always
        ''' resolves to the read-write property, so assignments keep compiling even with this
        ''' read-only form beside it.
        ''' </summary>
        Public ReadOnly Property Q11S_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag passes through unchanged, so Q11S_Comp(True) and Q11S_Comp(False) read
                ' the same cell and differ only in the last argument.
                Return GetFieldlong(Me.Item(dt760_032.Q11S_CompColumn), dt760_032.Q11S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter and both getters for Ecc must all name Q11S_EccColumn. Otherwise a value
        ''' written through this property is read back from a different cell.
        ''' </summary>
        Public Property Q11S_Ecc As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11S_EccColumn), dt760_032.Q11S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The value is written to Q11S_EccColumn exactly as given, and the getter reads it
                ' back from the same column.
                SetField(Me.Item(dt760_032.Q11S_EccColumn), value, dt760_032.Q11S_EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read for the same Q11S_EccColumn cell used by the read-write
        ''' property above.
        ''' </summary>
        Public ReadOnly Property Q11S_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11S_EccColumn), dt760_032.Q11S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' CredTra follows the same paired pattern, with the read-write property first and the
        ''' flagged read-only overload after it.
        ''' </summary>
        Public Property Q11S_CredTra As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11S_CredTraColumn), dt760_032.Q11S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' As with the other setters, there is no sign flag on the way in, so the caller
                ' decides the stored sign.
                SetField(Me.Item(dt760_032.Q11S_CredTraColumn), value, dt760_032.Q11S_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11S_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag travels straight to GetFieldlong. Nothing in the row changes whichever
                ' value is passed.
                Return GetFieldlong(Me.Item(dt760_032.Q11S_CredTraColumn), dt760_032.Q11S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every getter and setter in this group repeats the column twice. A copy-paste slip that
        ''' names a neighbouring column still compiles and quietly reads or writes the wrong amount.
        ''' </summary>
        Public Property Q11AS_Deb As Int64
            Get
                ' The Q11AS columns are separate from the Q11S ones. Q11AS_Deb must use
                ' Q11AS_DebColumn in both places on each line, even though a Q11S column with a
                ' similar suffix would also compile.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_DebColumn), dt760_032.Q11AS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The Deb setter writes only Q11AS_DebColumn and touches no other amount in the
                ' row, so related totals are not recomputed here.
                SetField(Me.Item(dt760_032.Q11AS_DebColumn), value, dt760_032.Q11AS_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Deb(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the flagged read of Q11AS_DebColumn. It is read-only, so writes must use
                ' the parameterless Q11AS_Deb.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_DebColumn), dt760_032.Q11AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Cred As Int64
            Get
                ' Q11AS_Cred reads its own column with False. It is unrelated to Q11S_Cred apart
                ' from the shared suffix.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_CredColumn), dt760_032.Q11AS_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(dt760_032.Q11AS_CredColumn), value, dt760_032.Q11AS_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Cred(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing True or False here reads the same Q11AS_CredColumn cell; only
                ' GetFieldlong's handling of the flag differs.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_CredColumn), dt760_032.Q11AS_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Rimb As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_RimbColumn), dt760_032.Q11AS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The Rimb value is stored exactly as assigned to Q11AS_RimbColumn.
                SetField(Me.Item(dt760_032.Q11AS_RimbColumn), value, dt760_032.Q11AS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_RimbColumn), dt760_032.Q11AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Comp As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_CompColumn), dt760_032.Q11AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Comp in the Q11AS group writes to Q11AS_CompColumn, not to the Q11S_Comp cell
                ' handled earlier.
                SetField(Me.Item(dt760_032.Q11AS_CompColumn), value, dt760_032.Q11AS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_CompColumn), dt760_032.Q11AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Ecc As Int64
            Get
                ' Reads Q11AS_EccColumn with False, which matches Q11AS_Ecc(False) below.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_EccColumn), dt760_032.Q11AS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(dt760_032.Q11AS_EccColumn), value, dt760_032.Q11AS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_EccColumn), dt760_032.Q11AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_ImpDebito As Int64
            Get
                ' ImpDebito uses the same Int64 read as the other amounts, with the sign fixed to
                ' False on this path.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_ImpDebitoColumn), dt760_032.Q11AS_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The column object and the column name must both be Q11AS_ImpDebitoColumn, or
                ' SetField gets a value from one field and the name of another.
                SetField(Me.Item(dt760_032.Q11AS_ImpDebitoColumn), value, dt760_032.Q11AS_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_ImpDebito(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the flagged read of the ImpDebito amount, following the same pattern as
                ' every other overload in the group.
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_ImpDebitoColumn), dt760_032.Q11AS_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_CredTra As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_CredTraColumn), dt760_032.Q11AS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' CredTra closes the Q11AS group. Its setter writes only to Q11AS_CredTraColumn.
                SetField(Me.Item(dt760_032.Q11AS_CredTraColumn), value, dt760_032.Q11AS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11AS_CredTraColumn), dt760_032.Q11AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This group has the same shape as Q11AS, with one read-write property and one flagged
        ''' overload per amount.
        ''' </summary>
        Public Property Q11BS_Cred As Int64
            Get
                ' From here on, every reference must use a Q11BS column. Q11AS columns with the
                ' same suffixes sit just above, and swapping one in still compiles.
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_CredColumn), dt760_032.Q11BS_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The Cred value is written to Q11BS_CredColumn exactly as given.
                SetField(Me.Item(dt760_032.Q11BS_CredColumn), value, dt760_032.Q11BS_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Cred(ByVal bolNegative As Boolean) As Int64
            Get
                ' The flag is forwarded unchanged, so Q11BS_Cred(False) matches the parameterless
                ' getter.
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_CredColumn), dt760_032.Q11BS_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Rimb As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_RimbColumn), dt760_032.Q11BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Rimb in the Q11BS group is stored independently of Q11S_Rimb and Q11AS_Rimb,
                ' because each uses its own column object.
                SetField(Me.Item(dt760_032.Q11BS_RimbColumn), value, dt760_032.Q11BS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Rimb(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_RimbColumn), dt760_032.Q11BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Comp As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_CompColumn), dt760_032.Q11BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' As in every setter, SetField receives the current cell content ahead of the new
                ' value.
                SetField(Me.Item(dt760_032.Q11BS_CompColumn), value, dt760_032.Q11BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Comp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_CompColumn), dt760_032.Q11BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Ecc As Int64
            Get
                ' Q11BS_EccColumn appears twice here: once to fetch the value and once for its
                ' name.
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_EccColumn), dt760_032.Q11BS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(dt760_032.Q11BS_EccColumn), value, dt760_032.Q11BS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Ecc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_EccColumn), dt760_032.Q11BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_ImpDebito As Int64
            Get
                ' ImpDebito in Q11BS reads with False, just like its Q11AS counterpart, but from a
                ' different column.
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_ImpDebitoColumn), dt760_032.Q11BS_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me.Item(dt760_032.Q11BS_ImpDebitoColumn), value, dt760_032.Q11BS_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_ImpDebito(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the flagged read of Q11BS_ImpDebitoColumn, and it has no setter.
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_ImpDebitoColumn), dt760_032.Q11BS_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_CredTra As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_CredTraColumn), dt760_032.Q11BS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' CredTra is the last amount in the Q11BS group. Its column must match in both
                ' arguments.
                SetField(Me.Item(dt760_032.Q11BS_CredTraColumn), value, dt760_032.Q11BS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_CredTra(ByVal bolNegative As Boolean) As Int64
            Get
                ' The last flagged overload in the Q11BS group; it reads the same cell as
                ' Q11BS_CredTra.
                Return GetFieldlong(Me.Item(dt760_032.Q11BS_CredTraColumn), dt760_032.Q11BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads here always pass False, so the amount comes back in bridator stored sign.
        ''' </summary>
        Public Property Q12S_Deb As Int64
            Get
                ' This reads Q12S_DebColumn, which is separate from Q11AS_Deb even though the
                ' suffix matches.
                Return GetFieldlong(Me.Item(dt760_032.Q12S_DebColumn), dt760_032.Q12S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The Deb amount is written to Q12S_DebColumn as given, so any sign change must
                ' happen before assignment.
                SetField(Me.Item(dt760_032.Q12S_DebColumn), value, dt760_032.Q12S_DebColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
