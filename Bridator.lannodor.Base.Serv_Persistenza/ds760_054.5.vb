' Exposes the Long-typed columns of one table's rows as named properties on the typed row class
' nested in this dataset. Each accessor gets its DataColumn from the row's dt760_054 table
' reference and reads the cell with Me(column). It then hands the cell value and the column name
' to GetFieldlong for reads, or to SetField for writes; both are inherited from DataRowBase. Apart
' from H16Trust, which appears here only with a Boolean parameter, each column has a read/write
' parameterless property that passes False to GetFieldlong, and a read-only overload that forwards
' the caller's bolNegative unchanged.
Partial Public Class ds760_054
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_054Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' H16Trust is declared here only in its flagged, read-only form, so it cannot be assigned
        ''' through a property of this class. Passing False reads it the same way the parameterless
        ''' getters read their own columns.
        ''' </summary>
        Public ReadOnly Property H16Trust(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the DataRow by the DataColumn object itself, not by the name
                ' string. The name travels to GetFieldlong as a separate argument, and whatever
                ' that helper does with bolNegative is applied to this cell's value.
                Return GetFieldlong(Me(Me.dt760_054.H16TrustColumn), Me.dt760_054.H16TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless form is the only writable accessor for H17. Bridator getter is the same
        ''' read as H17(False), so both return the same number for the same cell. The setter takes
        ''' no flag and writes the Long as given. A value read with bolNegative set therefore goes
        ''' back through here with no sign handling on this side.
        ''' </summary>
        Public Property H17() As Long
            Get
                ' The column appears twice in each call, once to index the row and once for bridator
                ' name. Renaming or replacing a column means changing both places in the getter,
                ' the setter and the Boolean overload, or the helpers get a name that does not
                ' match the cell.
                Return GetFieldlong(Me(Me.dt760_054.H17Column), Me.dt760_054.H17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) here is a property access. If SetField declares its first parameter
                ' ByRef, VB copies that parameter back into the cell after the call returns, which
                ' is how a helper given the value rather than the column can still update the row.
                SetField(Me(Me.dt760_054.H17Column), Value, Me.dt760_054.H17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads the same cell through the same helper as the getter above; only the flag
        ''' differs. VB picks the overload by bridator argument, so H17 written with no argument always
        ''' means the writable form.
        ''' </summary>
        Public ReadOnly Property H17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H17Column), Me.dt760_054.H17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H17Trust repeats the H17 pattern on its own column. When a pair like this is copied for
        ''' a new column, every Column reference in the getter, setter and overload must be
        ''' switched; one left behind makes the property read or write another column's cell without
        ''' any error.
        ''' </summary>
        Public Property H17Trust() As Long
            Get
                ' Nothing is cached in the property. The column object is fetched through
                ' Me.dt760_054 on every read and write, so each call sees the table's current
                ' column.
                Return GetFieldlong(Me(Me.dt760_054.H17TrustColumn), Me.dt760_054.H17TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning row.H17Trust = 1200 passes 1200 to SetField unchanged. A later read of
                ' row.H17Trust goes through GetFieldlong with False, so the value seen is whatever
                ' that helper makes of the stored cell.
                SetField(Me(Me.dt760_054.H17TrustColumn), Value, Me.dt760_054.H17TrustColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is ReadOnly, row.H17Trust(True) = 5 does not compile. VB resolves
        ''' the argument list to this form and finds no setter, while row.H17Trust = 5 resolves to
        ''' the writable form above.
        ''' </summary>
        Public ReadOnly Property H17Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H17TrustColumn), Me.dt760_054.H17TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H18c1 and H18c2 are separate columns with independent getters and setters. No accessor
        ''' in this class touches more than one cell, so writing one leaves the other unchanged.
        ''' </summary>
        Public Property H18c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18c1Column), Me.dt760_054.H18c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H18c1Column), Value, Me.dt760_054.H18c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18c1Column), Me.dt760_054.H18c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H18c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18c2Column), Me.dt760_054.H18c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H18c2Column), Value, Me.dt760_054.H18c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18c2Column), Me.dt760_054.H18c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H18c1Trust is related to H18c1 by name only. Nothing here copies, compares or checks
        ''' values between the two columns.
        ''' </summary>
        Public Property H18c1Trust() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18c1TrustColumn), Me.dt760_054.H18c1TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H18c1TrustColumn), Value, Me.dt760_054.H18c1TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18c1Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18c1TrustColumn), Me.dt760_054.H18c1TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Columns with the _PN suffix go through the same two helpers with the same arguments as
        ''' the rest, so the suffix changes nothing in how the cell is read or written.
        ''' </summary>
        Public Property H18Trust_PN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18Trust_PNColumn), Me.dt760_054.H18Trust_PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H18Trust_PNColumn), Value, Me.dt760_054.H18Trust_PNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18Trust_PN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H18Trust_PNColumn), Me.dt760_054.H18Trust_PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H19Trust_PN is declared before H19. Declaration order has no effect on overload
        ''' resolution or on which column each property binds to.
        ''' </summary>
        Public Property H19Trust_PN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H19Trust_PNColumn), Me.dt760_054.H19Trust_PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H19Trust_PNColumn), Value, Me.dt760_054.H19Trust_PNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H19Trust_PN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H19Trust_PNColumn), Me.dt760_054.H19Trust_PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H19() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H19Column), Me.dt760_054.H19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H19Column), Value, Me.dt760_054.H19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H19Column), Me.dt760_054.H19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' After indexing the row, each getter calls GetFieldlong and nothing else. Any handling of
        ''' empty or DBNull cells for H20 and the other columns therefore lies with that helper, not
        ''' with these properties.
        ''' </summary>
        Public Property H20() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H20Column), Me.dt760_054.H20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter does no range or sign check of its own. A value such as -300 reaches
                ' SetField exactly as assigned, whichever flag is later used to read it back.
                SetField(Me(Me.dt760_054.H20Column), Value, Me.dt760_054.H20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H20Column), Me.dt760_054.H20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property type is Long, so nothing is truncated on the way in. Any conversion to the
        ''' column's storage type happens past this setter, in SetField or the DataRow.
        ''' </summary>
        Public Property H21() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H21Column), Me.dt760_054.H21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H21Column), Value, Me.dt760_054.H21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H21Column), Me.dt760_054.H21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H22() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H22Column), Me.dt760_054.H22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H22Column), Value, Me.dt760_054.H22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H22Column), Me.dt760_054.H22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other _PN columns, both accessors below bind to H22Trust_PNColumn and never
        ''' to H22Column.
        ''' </summary>
        Public Property H22Trust_PN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H22Trust_PNColumn), Me.dt760_054.H22Trust_PNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H22Trust_PNColumn), Value, Me.dt760_054.H22Trust_PNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H22Trust_PN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H22Trust_PNColumn), Me.dt760_054.H22Trust_PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H23() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H23Column), Me.dt760_054.H23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H23Column), Value, Me.dt760_054.H23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.H23(False) and row.H23 read the same cell with the same flag. Only row.H23(True)
        ''' hands a different flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property H23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H23Column), Me.dt760_054.H23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H23Trust is a column of its own. Assigning H23 does not update it, and neither accessor
        ''' of either column reads the other's cell.
        ''' </summary>
        Public Property H23Trust() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H23TrustColumn), Me.dt760_054.H23TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.H23TrustColumn), Value, Me.dt760_054.H23TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H23Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.H23TrustColumn), Me.dt760_054.H23TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The TotReddOrd and TotPerdOrd properties are plain accessors like the H columns. None of
        ''' them sums or derives a value from other columns in this class, so any total must be
        ''' assigned by the caller.
        ''' </summary>
        Public Property TotReddOrd_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotReddOrd_IColumn), Me.dt760_054.TotReddOrd_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.TotReddOrd_IColumn), Value, Me.dt760_054.TotReddOrd_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddOrd_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotReddOrd_IColumn), Me.dt760_054.TotReddOrd_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _I and _II variants bind to distinct columns. A copied accessor that mixes
        ''' TotReddOrd_IColumn with TotReddOrd_IIColumn would read one cell and write the other.
        ''' </summary>
        Public Property TotReddOrd_II() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotReddOrd_IIColumn), Me.dt760_054.TotReddOrd_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.TotReddOrd_IIColumn), Value, Me.dt760_054.TotReddOrd_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddOrd_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotReddOrd_IIColumn), Me.dt760_054.TotReddOrd_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdOrd_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotPerdOrd_IColumn), Me.dt760_054.TotPerdOrd_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.TotPerdOrd_IColumn), Value, Me.dt760_054.TotPerdOrd_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrd_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotPerdOrd_IColumn), Me.dt760_054.TotPerdOrd_IColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False, so row.TotPerdOrd_II returns the same value as
        ''' row.TotPerdOrd_II(False) for the same cell.
        ''' </summary>
        Public Property TotPerdOrd_II() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotPerdOrd_IIColumn), Me.dt760_054.TotPerdOrd_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.TotPerdOrd_IIColumn), Value, Me.dt760_054.TotPerdOrd_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdOrd_II(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotPerdOrd_IIColumn), Me.dt760_054.TotPerdOrd_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdOrdPiena_I is stored apart from TotPerdOrd_I, so setting one leaves the other as
        ''' it was.
        ''' </summary>
        Public Property TotPerdOrdPiena_I() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotPerdOrdPiena_IColumn), Me.dt760_054.TotPerdOrdPiena_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_054.TotPerdOrdPiena_IColumn), Value, Me.dt760_054.TotPerdOrdPiena_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged overload in this class, this one only returns a Long from
        ''' GetFieldlong and never writes the cell.
        ''' </summary>
        Public ReadOnly Property TotPerdOrdPiena_I(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_054.TotPerdOrdPiena_IColumn), Me.dt760_054.TotPerdOrdPiena_IColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
