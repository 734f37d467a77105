' Exposes the numeric fields of an _IVA_017Row as Long values through typed properties, so callers
' never handle the row's raw Object cells. Every property follows one path: it fetches the cell
' through a column object held by dtIVA_017. It then hands the raw value and the column name to
' the inherited GetFieldlong for reading, or to SetField for writing. Most fields come as a pair:
' a read-write property with no arguments, and a read-only overload taking bolNegative that
' forwards the flag unchanged as a third argument to GetFieldlong. The properties share no state
' beyond the row and dtIVA_017, and none needs another to be called first.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _IVA_017Row
        Inherits DataRowBase

        ''' <summary>
        ''' This flagged form has no setter, so F22 cannot be written through it. Whatever
        ''' bolNegative changes in the result is decided inside GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property F22(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is indexed by bridator DataColumn object rather than by name, which skips a
                ' name lookup on every access. The column name is still passed so that the base
                ' routine receives the field's identity along with the raw value.
                Return GetFieldlong(Me(Me.dtIVA_017.F22Column), Me.dtIVA_017.F22Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter and setter address the same column object, so the value read back is the same
        ''' cell that the setter last wrote, after whatever conversion GetFieldlong and SetField
        ''' apply.
        ''' </summary>
        Public Property F23AltrAcq() As Long
            Get
                ' A cell holding no value comes back from the DataRow indexer as DBNull.Value
                ' rather than a number. It reaches GetFieldlong as a plain Object, so turning an
                ' empty cell into a Long is decided there.
                Return GetFieldlong(Me(Me.dtIVA_017.F23AltrAcqColumn), Me.dtIVA_017.F23AltrAcqColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell's current content, read through the same indexer.
                ' If SetField declares that parameter ByRef, VB copies the result back into the
                ' cell through the indexer after the call returns.
                SetField(Me(Me.dtIVA_017.F23AltrAcqColumn), Value, Me.dtIVA_017.F23AltrAcqColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks this overload whenever a Boolean is supplied, for example row.F23AltrAcq(True),
        ''' and the parameterless property otherwise. Both read the same cell and differ only in the
        ''' third argument given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F23AltrAcq(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F23AltrAcqColumn), Me.dtIVA_017.F23AltrAcqColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F23Art32() As Long
            Get
                ' Reading the current version of a row that has been deleted makes the DataRow
                ' indexer throw DeletedRowInaccessibleException. That happens before GetFieldlong
                ' is reached, so every getter and setter here fails the same way on such a row.
                Return GetFieldlong(Me(Me.dtIVA_017.F23Art32Column), Me.dtIVA_017.F23Art32Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F23Art32Column), Value, Me.dtIVA_017.F23Art32Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F23Art32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F23Art32Column), Me.dtIVA_017.F23Art32Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F23 has its own column, apart from F23AltrAcq and F23Art32. Setting either of those
        ''' leaves F23 untouched, because no property here writes more than one cell.
        ''' </summary>
        Public Property F23() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F23Column), Me.dtIVA_017.F23Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The Long is passed as given. Any rule on its sign or range is left to SetField,
                ' and the DataColumn itself raises an exception if the stored value cannot be
                ' converted to the column's type.
                SetField(Me(Me.dtIVA_017.F23Column), Value, Me.dtIVA_017.F23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F23Column), Me.dtIVA_017.F23Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F24() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F24Column), Me.dtIVA_017.F24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F24Column), Value, Me.dtIVA_017.F24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is chosen per call and nothing is remembered between calls, so reading
        ''' F24(True) and then F24(False) on the same row gives two independent results from one
        ''' unchanged cell.
        ''' </summary>
        Public ReadOnly Property F24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F24Column), Me.dtIVA_017.F24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F25c1 and F25c2 are independent cells. A caller needing both must read each property,
        ''' since neither getter looks at the other column.
        ''' </summary>
        Public Property F25c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F25c1Column), Me.dtIVA_017.F25c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F25c1Column), Value, Me.dtIVA_017.F25c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F25c1Column), Me.dtIVA_017.F25c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F25c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F25c2Column), Me.dtIVA_017.F25c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F25c2Column), Value, Me.dtIVA_017.F25c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload only reads. Changing F25c2 still has to go through the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property F25c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F25c2Column), Me.dtIVA_017.F25c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F26() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F26Column), Me.dtIVA_017.F26Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Writing F26 does not touch F26rip, and no check ties the two values together
                ' before storing.
                SetField(Me(Me.dtIVA_017.F26Column), Value, Me.dtIVA_017.F26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F26Column), Me.dtIVA_017.F26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F26rip follows the same pattern as F26 but is stored in bridator own column. Changing one
        ''' never updates the other.
        ''' </summary>
        Public Property F26rip() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F26ripColumn), Me.dtIVA_017.F26ripColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F26ripColumn), Value, Me.dtIVA_017.F26ripColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True or False here never alters the stored F26rip value; the flag affects only
        ''' what GetFieldlong returns for this call.
        ''' </summary>
        Public ReadOnly Property F26rip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F26ripColumn), Me.dtIVA_017.F26ripColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F27() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F27Column), Me.dtIVA_017.F27Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Like every setter in this class, it returns nothing and reports no outcome, so
                ' any failure surfaces only as an exception from SetField or the DataRow.
                SetField(Me(Me.dtIVA_017.F27Column), Value, Me.dtIVA_017.F27Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F27Column), Me.dtIVA_017.F27Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C1/C2 suffixes mark separate columns. Each of the six F28 properties reads and
        ''' writes only bridator own cell, and no totals are computed here.
        ''' </summary>
        Public Property F28AcqC1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqC1Column), Me.dtIVA_017.F28AcqC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F28AcqC1Column), Value, Me.dtIVA_017.F28AcqC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28AcqC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqC1Column), Me.dtIVA_017.F28AcqC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F28AcqC2() As Long
            Get
                ' The C2 column is reached through its own column object. Swapping F28AcqC1Column
                ' and F28AcqC2Column in any one of these lines would silently read or write the
                ' other cell, because both are Long columns.
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqC2Column), Me.dtIVA_017.F28AcqC2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F28AcqC2Column), Value, Me.dtIVA_017.F28AcqC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28AcqC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqC2Column), Me.dtIVA_017.F28AcqC2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F28ImpC1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28ImpC1Column), Me.dtIVA_017.F28ImpC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F28ImpC1Column), Value, Me.dtIVA_017.F28ImpC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28ImpC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28ImpC1Column), Me.dtIVA_017.F28ImpC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F28ImpC2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28ImpC2Column), Me.dtIVA_017.F28ImpC2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F28ImpC2Column), Value, Me.dtIVA_017.F28ImpC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28ImpC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28ImpC2Column), Me.dtIVA_017.F28ImpC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Rsm variants form a third C1/C2 pair alongside Acq and Imp, and they follow the
        ''' identical get/set pattern.
        ''' </summary>
        Public Property F28AcqRsmC1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC1Column), Me.dtIVA_017.F28AcqRsmC1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F28AcqRsmC1Column), Value, Me.dtIVA_017.F28AcqRsmC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28AcqRsmC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC1Column), Me.dtIVA_017.F28AcqRsmC1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F28AcqRsmC2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC2Column), Me.dtIVA_017.F28AcqRsmC2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F28AcqRsmC2Column), Value, Me.dtIVA_017.F28AcqRsmC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28AcqRsmC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC2Column), Me.dtIVA_017.F28AcqRsmC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F29Diff is read from its own column like every other property; no arithmetic on the
        ''' other F29 fields happens here, so it holds only what was last written to it.
        ''' </summary>
        Public Property F29Diff() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29DiffColumn), Me.dtIVA_017.F29DiffColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F29DiffColumn), Value, Me.dtIVA_017.F29DiffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F29Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29DiffColumn), Me.dtIVA_017.F29DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F29c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c1Column), Me.dtIVA_017.F29c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dtIVA_017.F29c1Column), Value, Me.dtIVA_017.F29c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F29c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The last flagged overload again forwards bolNegative unchanged. Adding a field
                ' means repeating this same pair of properties with its own column object from
                ' dtIVA_017.
                Return GetFieldlong(Me(Me.dtIVA_017.F29c1Column), Me.dtIVA_017.F29c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
