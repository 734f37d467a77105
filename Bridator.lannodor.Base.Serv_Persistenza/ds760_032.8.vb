' Typed Long accessors for one row of the ds760_032 data set, arranged in the Q11S, Q11AS, Q11BS
' and Q12S field groups. Every getter indexes the row with a column object and passes the raw
' cell, that column's name and a Boolean flag to GetFieldlong, so converting the stored value
' happens in that one base routine. Every setter passes the cell, the new value and the column
' name to SetField, which performs the write. Most fields come as a pair: a read-write property
' that always passes False, and a read-only overload that passes the caller's flag through
' unchanged. Option Strict Off lets implicit narrowing conversions compile in these calls without
' explicit casts.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Q11S has just this one accessor: a read-only form with no parameterless twin and no
        ''' setter. Callers must always choose the flag, and the column cannot be assigned through a
        ''' property here.
        ''' </summary>
        Public ReadOnly Property Q11S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object indexes the row to fetch the stored cell. Its ColumnName is
                ' passed separately, so GetFieldlong receives both the value and the name it
                ' belongs to.
                Return GetFieldlong(Me(dt760_032.Q11S_CredTraColumn), dt760_032.Q11S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless property reads with the flag fixed at False, and the overload below
        ''' reads the same column with a flag the caller chooses. Q11AS_Deb and Q11AS_Deb(False)
        ''' therefore make identical GetFieldlong calls.
        ''' </summary>
        Public Property Q11AS_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_DebColumn), dt760_032.Q11AS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The cell, the new value and the column name go to SetField, so any conversion or
                ' validation on write is handled there rather than in this class.
                SetField(Me(dt760_032.Q11AS_DebColumn), Value, dt760_032.Q11AS_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading on the Boolean lets callers write Q11AS_Deb(True) for the flagged read.
        ''' Because this overload is ReadOnly, assignments must use the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q11AS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_DebColumn), dt760_032.Q11AS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Cred() As Long
            Get
                ' This uses the same call shape as Q11AS_Deb, and only the column object changes.
                ' All three column references in this property name Q11AS_CredColumn.
                Return GetFieldlong(Me(dt760_032.Q11AS_CredColumn), dt760_032.Q11AS_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_CredColumn), Value, dt760_032.Q11AS_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched. Passing False gives exactly the same call as
                ' the parameterless getter above.
                Return GetFieldlong(Me(dt760_032.Q11AS_CredColumn), dt760_032.Q11AS_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Rimb() As Long
            Get
                ' After a value is set through this property, Q11AS_Rimb and Q11AS_Rimb(False)
                ' read the same cell with the same arguments.
                Return GetFieldlong(Me(dt760_032.Q11AS_RimbColumn), dt760_032.Q11AS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_RimbColumn), Value, dt760_032.Q11AS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_RimbColumn), dt760_032.Q11AS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Comp() As Long
            Get
                ' Each Q11AS member reads and writes only its own column, so assigning Q11AS_Comp
                ' leaves the other Q11AS cells of the row untouched.
                Return GetFieldlong(Me(dt760_032.Q11AS_CompColumn), dt760_032.Q11AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_CompColumn), Value, dt760_032.Q11AS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_CompColumn), dt760_032.Q11AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_Ecc() As Long
            Get
                ' The getter pins the flag to False. A caller that needs the other behaviour for
                ' Ecc must use the overload below, because this property takes no argument.
                Return GetFieldlong(Me(dt760_032.Q11AS_EccColumn), dt760_032.Q11AS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_EccColumn), Value, dt760_032.Q11AS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_EccColumn), dt760_032.Q11AS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_ImpDebito() As Long
            Get
                ' This keeps the same two-property shape for the ImpDebito field, bound to
                ' Q11AS_ImpDebitoColumn.
                Return GetFieldlong(Me(dt760_032.Q11AS_ImpDebitoColumn), dt760_032.Q11AS_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_ImpDebitoColumn), Value, dt760_032.Q11AS_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11AS_ImpDebitoColumn), dt760_032.Q11AS_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11AS_CredTra() As Long
            Get
                ' Q11AS_CredTra is bound to Q11AS_CredTraColumn, which is a different column from
                ' the one read by Q11S_CredTra at the top. The two names share a suffix but are
                ' not interchangeable.
                Return GetFieldlong(Me(dt760_032.Q11AS_CredTraColumn), dt760_032.Q11AS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11AS_CredTraColumn), Value, dt760_032.Q11AS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11AS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the flagged read of the same Q11AS_CredTra cell that the setter above
                ' writes.
                Return GetFieldlong(Me(dt760_032.Q11AS_CredTraColumn), dt760_032.Q11AS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q11BS group follows the Q11AS pattern, but each accessor is bound to bridator own
        ''' Q11BS column. When copying an accessor between groups, update all three column
        ''' references in each getter and setter. A leftover Q11AS column would compile and
        ''' quietly read or write the wrong field.
        ''' </summary>
        Public Property Q11BS_Cred() As Long
            Get
                ' The Q11BS group begins with Cred and has no Deb member, unlike Q11AS and Q12S.
                ' Code that walks the Q11AS names cannot assume a matching Q11BS_Deb exists.
                Return GetFieldlong(Me(dt760_032.Q11BS_CredColumn), dt760_032.Q11BS_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11BS_CredColumn), Value, dt760_032.Q11BS_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Cred(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged, just as in the Q11AS overloads, so both
                ' groups read their flagged values the same way.
                Return GetFieldlong(Me(dt760_032.Q11BS_CredColumn), dt760_032.Q11BS_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_RimbColumn), dt760_032.Q11BS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing Q11BS_Rimb goes only to Q11BS_RimbColumn. Q11AS_Rimb keeps its own value
                ' in the same row.
                SetField(Me(dt760_032.Q11BS_RimbColumn), Value, dt760_032.Q11BS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_RimbColumn), dt760_032.Q11BS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Comp() As Long
            Get
                ' Comp follows the standard pair: this getter fixes the flag at False, and the
                ' overload below takes it from the caller.
                Return GetFieldlong(Me(dt760_032.Q11BS_CompColumn), dt760_032.Q11BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11BS_CompColumn), Value, dt760_032.Q11BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_CompColumn), dt760_032.Q11BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_Ecc() As Long
            Get
                ' The same row exposes Ecc values for Q11AS, Q11BS and Q12S as three separate
                ' columns, and this getter reads only the Q11BS one.
                Return GetFieldlong(Me(dt760_032.Q11BS_EccColumn), dt760_032.Q11BS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11BS_EccColumn), Value, dt760_032.Q11BS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_EccColumn), dt760_032.Q11BS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_ImpDebito() As Long
            Get
                ' This reads the Q11BS ImpDebito cell through the shared GetFieldlong path with
                ' the flag set to False.
                Return GetFieldlong(Me(dt760_032.Q11BS_ImpDebitoColumn), dt760_032.Q11BS_ImpDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11BS_ImpDebitoColumn), Value, dt760_032.Q11BS_ImpDebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_ImpDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11BS_ImpDebitoColumn), dt760_032.Q11BS_ImpDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q11BS_CredTra() As Long
            Get
                ' This is the last Q11BS field. The CredTra name appears in all three Q11 groups,
                ' but each accessor is tied to its own group's column.
                Return GetFieldlong(Me(dt760_032.Q11BS_CredTraColumn), dt760_032.Q11BS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q11BS_CredTraColumn), Value, dt760_032.Q11BS_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q11BS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read mirrors the Q11S and Q11AS CredTra overloads, but it reads the
                ' Q11BS column.
                Return GetFieldlong(Me(dt760_032.Q11BS_CredTraColumn), dt760_032.Q11BS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q12S group uses the same pair pattern for Deb through Ecc. Each setter here
        ''' writes only bridator own Q12S column, so values in the Q11AS and Q11BS groups are never
        ''' changed from this group.
        ''' </summary>
        Public Property Q12S_Deb() As Long
            Get
                ' Q12S starts again at Deb and, like the other groups, fixes the flag at False in
                ' the parameterless getter.
                Return GetFieldlong(Me(dt760_032.Q12S_DebColumn), dt760_032.Q12S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12S_DebColumn), Value, dt760_032.Q12S_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' Q12S_Deb(True) and Q12S_Deb(False) read the same cell and differ only in the
                ' flag that GetFieldlong receives.
                Return GetFieldlong(Me(dt760_032.Q12S_DebColumn), dt760_032.Q12S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q12S_Cred() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_CredColumn), dt760_032.Q12S_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Cred in Q12S is written through its own column object, so Q11AS_Cred and
                ' Q11BS_Cred are unaffected.
                SetField(Me(dt760_032.Q12S_CredColumn), Value, dt760_032.Q12S_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12S_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_CredColumn), dt760_032.Q12S_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q12S_Rimb() As Long
            Get
                ' Rimb repeats the standard shape. The column reference must match in the getter's
                ' value and name arguments, and in the setter too.
                Return GetFieldlong(Me(dt760_032.Q12S_RimbColumn), dt760_032.Q12S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12S_RimbColumn), Value, dt760_032.Q12S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_RimbColumn), dt760_032.Q12S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q12S_Comp() As Long
            Get
                ' This reads the Q12S Comp cell with the default False flag.
                Return GetFieldlong(Me(dt760_032.Q12S_CompColumn), dt760_032.Q12S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12S_CompColumn), Value, dt760_032.Q12S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12S_CompColumn), dt760_032.Q12S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q12S_Ecc() As Long
            Get
                ' Ecc is the final Q12S field, and it is the last accessor pair in the row class.
                Return GetFieldlong(Me(dt760_032.Q12S_EccColumn), dt760_032.Q12S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12S_EccColumn), Value, dt760_032.Q12S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the flagged counterpart of Q12S_Ecc. Like every overload here, it has no
                ' setter.
                Return GetFieldlong(Me(dt760_032.Q12S_EccColumn), dt760_032.Q12S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
