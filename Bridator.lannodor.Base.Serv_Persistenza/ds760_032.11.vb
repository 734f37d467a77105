Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Custom Code "
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every amount below is a pair: a read-write property that reads with the negative flag
        ''' set to False, and a read-only overload that takes the flag from the caller. Both members
        ''' must name the same column, or the two reads of one amount will disagree.
        ''' </summary>
        Public Property Q23S_Deb() As Long
            Get
                ' The cell value and the column name are both taken from Q23S_DebColumn. Copying
                ' this line for a new amount means changing both references, or the value and the
                ' name will describe different fields.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_DebColumn), Me.dt760_032.Q23S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the current cell content, the new value and the column name, in
                ' that order. All three must come from the same column.
                SetField(Me(Me.dt760_032.Q23S_DebColumn), Value, Me.dt760_032.Q23S_DebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload differs from the parameterless getter only in the flag it passes
        ''' on. Q23S_Deb(False) therefore always returns the same value as Q23S_Deb. Writes can only
        ''' go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q23S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing bolNegative as given, True or False, leaves its effect on the returned
                ' Long entirely to GetFieldlong; this class adds no handling of its own.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_DebColumn), Me.dt760_032.Q23S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rimb repeats the Deb pattern on Q23S_RimbColumn, so reads and writes of Rimb never touch
        ''' the Deb cell of the same row.
        ''' </summary>
        Public Property Q23S_Rimb() As Long
            Get
                ' The indexer Me(column) reads the row's current value. On a row already deleted
                ' it throws before GetFieldlong is reached, and an empty cell is passed on as
                ' DBNull.Value.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_RimbColumn), Me.dt760_032.Q23S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The old cell content is read through the indexer at the moment of the call, so
                ' SetField receives what the cell held before this assignment.
                SetField(Me(Me.dt760_032.Q23S_RimbColumn), Value, Me.dt760_032.Q23S_RimbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being ReadOnly, this overload cannot be assigned to: Q23S_Rimb(True) = 5 fails to
        ''' compile, and a write has to use Q23S_Rimb without arguments.
        ''' </summary>
        Public ReadOnly Property Q23S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the column differs from the flagged Deb read above; the flag is handed on
                ' unchanged.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_RimbColumn), Me.dt760_032.Q23S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp is the third Q23S amount and has its own column, so a value set here is independent
        ''' of Deb and Rimb.
        ''' </summary>
        Public Property Q23S_Comp() As Long
            Get
                ' The DataRow indexer throws ArgumentException when given a column of a different
                ' table, so Q23S_CompColumn must belong to the table this row was created in.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CompColumn), Me.dt760_032.Q23S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so any conversion from a caller's Integer or Decimal
                ' happens before the setter runs, under the Option Strict setting in force for the
                ' caller.
                SetField(Me(Me.dt760_032.Q23S_CompColumn), Value, Me.dt760_032.Q23S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CompColumn), Me.dt760_032.Q23S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ecc is the fourth Q23S amount; writing Comp or CredTra leaves this column unchanged.
        ''' </summary>
        Public Property Q23S_Ecc() As Long
            Get
                ' Like the other getters, this one passes False as a literal, so Ecc can be read
                ' with the flag set only through the overload below.
                Return GetFieldlong(Me(Me.dt760_032.Q23S_EccColumn), Me.dt760_032.Q23S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning 0 still goes through SetField with the old cell content; nothing in
                ' this setter skips equal or zero values.
                SetField(Me(Me.dt760_032.Q23S_EccColumn), Value, Me.dt760_032.Q23S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_EccColumn), Me.dt760_032.Q23S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredTra is the last Q23S amount and is read and written only through Q23S_CredTraColumn.
        ''' </summary>
        Public Property Q23S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CredTraColumn), Me.dt760_032.Q23S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23S_CredTraColumn), Value, Me.dt760_032.Q23S_CredTraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need both forms of CredTra read the same cell twice; if the row changes
        ''' between the two reads, the results can come from different values.
        ''' </summary>
        Public ReadOnly Property Q23S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23S_CredTraColumn), Me.dt760_032.Q23S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q23CS amounts repeat the Q23S pattern on their own columns. A value written to
        ''' Q23S_Deb is not seen by Q23CS_Deb, and the same holds for each matching pair.
        ''' </summary>
        Public Property Q23CS_Deb() As Long
            Get
                ' The column here is Q23CS_DebColumn even though the member name differs from
                ' Q23S_Deb by one letter; a copied line that kept the Q23S column would make both
                ' members read one cell.
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_DebColumn), Me.dt760_032.Q23CS_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing Q23CS_Deb changes only the Q23CS column; the Q23S, Q100S and Q97S Deb
                ' cells of the same row keep their values.
                SetField(Me(Me.dt760_032.Q23CS_DebColumn), Value, Me.dt760_032.Q23CS_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23CS_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_DebColumn), Me.dt760_032.Q23CS_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23CS_Rimb() As Long
            Get
                ' Same getter shape as Q23S_Rimb, with Q23CS_RimbColumn in both places.
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_RimbColumn), Me.dt760_032.Q23CS_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_RimbColumn), Value, Me.dt760_032.Q23CS_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23CS_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_RimbColumn), Me.dt760_032.Q23CS_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q23CS_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CompColumn), Me.dt760_032.Q23CS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter hands the work to SetField and applies no check of its own to Value,
                ' so a negative or zero amount is passed on as given.
                SetField(Me(Me.dt760_032.Q23CS_CompColumn), Value, Me.dt760_032.Q23CS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23CS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CompColumn), Me.dt760_032.Q23CS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ecc in the Q23CS group pairs with Q23S_Ecc by name only; the two share no column.
        ''' </summary>
        Public Property Q23CS_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_EccColumn), Me.dt760_032.Q23CS_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_EccColumn), Value, Me.dt760_032.Q23CS_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q23CS_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_EccColumn), Me.dt760_032.Q23CS_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredTra closes the Q23CS group with the same pair of members on Q23CS_CredTraColumn.
        ''' </summary>
        Public Property Q23CS_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CredTraColumn), Me.dt760_032.Q23CS_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q23CS_CredTraColumn), Value, Me.dt760_032.Q23CS_CredTraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of Q23CS_CredTra passes bolNegative through exactly as the Q23S version
        ''' does.
        ''' </summary>
        Public ReadOnly Property Q23CS_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q23CS_CredTraColumn), Me.dt760_032.Q23CS_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q100S amounts have their own columns, separate from the Q23S and Q23CS ones, and
        ''' follow the same read and write pattern.
        ''' </summary>
        Public Property Q100S_Deb() As Long
            Get
                ' The Q100S getter reads Q100S_DebColumn; as elsewhere, the literal False is what
                ' distinguishes it from the overload below.
                Return GetFieldlong(Me(Me.dt760_032.Q100S_DebColumn), Me.dt760_032.Q100S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A write here leaves the Q23S and Q23CS Deb columns of the same row untouched.
                SetField(Me(Me.dt760_032.Q100S_DebColumn), Value, Me.dt760_032.Q100S_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q100S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_DebColumn), Me.dt760_032.Q100S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q100S_Rimb mirrors Q23S_Rimb on its own column, with the same read-write and read-only
        ''' pair.
        ''' </summary>
        Public Property Q100S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_RimbColumn), Me.dt760_032.Q100S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q100S_RimbColumn), Value, Me.dt760_032.Q100S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q100S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_RimbColumn), Me.dt760_032.Q100S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp in the Q100S group; its value comes only from Q100S_CompColumn.
        ''' </summary>
        Public Property Q100S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_CompColumn), Me.dt760_032.Q100S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q100S_CompColumn), Value, Me.dt760_032.Q100S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged overload here, this has no Set, so code that must change Q100S_Comp
        ''' uses the parameterless property.
        ''' </summary>
        Public ReadOnly Property Q100S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_CompColumn), Me.dt760_032.Q100S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q100S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_EccColumn), Me.dt760_032.Q100S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q100S_EccColumn), Value, Me.dt760_032.Q100S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q100S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_EccColumn), Me.dt760_032.Q100S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredTra ends the Q100S group and stays on Q100S_CredTraColumn for both get and set.
        ''' </summary>
        Public Property Q100S_CredTra() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_CredTraColumn), Me.dt760_032.Q100S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q100S_CredTraColumn), Value, Me.dt760_032.Q100S_CredTraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q100S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q100S_CredTraColumn), Me.dt760_032.Q100S_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q97S amounts also sit on separate columns. Reads pass False unless the overload with
        ''' bolNegative is used, the same as in the groups above.
        ''' </summary>
        Public Property Q97S_Deb() As Long
            Get
                ' Q97S_Deb reads its own cell, so one row can hold a different Deb value in each
                ' of the four groups at once.
                Return GetFieldlong(Me(Me.dt760_032.Q97S_DebColumn), Me.dt760_032.Q97S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting Q97S_Deb does not change Q100S_Deb or any other group's Deb column.
                SetField(Me(Me.dt760_032.Q97S_DebColumn), Value, Me.dt760_032.Q97S_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q97S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_DebColumn), Me.dt760_032.Q97S_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rimb in the Q97S group, following the same get and set shape.
        ''' </summary>
        Public Property Q97S_Rimb() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_RimbColumn), Me.dt760_032.Q97S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q97S_RimbColumn), Value, Me.dt760_032.Q97S_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q97S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_RimbColumn), Me.dt760_032.Q97S_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp in the Q97S group uses Q97S_CompColumn in both the getter and the setter.
        ''' </summary>
        Public Property Q97S_Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_CompColumn), Me.dt760_032.Q97S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_032.Q97S_CompColumn), Value, Me.dt760_032.Q97S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q97S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_CompColumn), Me.dt760_032.Q97S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Ecc is the last amount defined in this partial class; its members end the Q97S group.
        ''' </summary>
        Public Property Q97S_Ecc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_032.Q97S_EccColumn), Me.dt760_032.Q97S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter in this class, the assignment returns nothing and Value
                ' reaches SetField exactly as the caller gave it.
                SetField(Me(Me.dt760_032.Q97S_EccColumn), Value, Me.dt760_032.Q97S_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q97S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                ' The final flagged read: bolNegative reaches GetFieldlong unchanged, as in every
                ' other overload of this class.
                Return GetFieldlong(Me(Me.dt760_032.Q97S_EccColumn), Me.dt760_032.Q97S_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
#End Region

End Class
