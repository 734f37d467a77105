Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Exposes columns of this row type as Long properties, two overloads per column: a plain
        ''' read-write property and a read-only one that takes a Boolean. Every getter hands
        ''' GetFieldlong the cell's current value, fetched through the DataRow indexer by column
        ''' object, plus the column's name and a flag. Every setter hands SetField the current cell,
        ''' the new value and the column name. The column objects all come from dt760_140, so each
        ''' property here needs a matching column member there. No property reads or writes another
        ''' property's column, so they can be set in any order.
        ''' </summary>
        Public Overloads Property PN10ZES As Long
            Get
                ' The cell is looked up by column object, while the name passed alongside is
                ' read from that same column. This keeps the two in step if the column is
                ' renamed in the table.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10ZESColumn), Me.dt760_140.PN10ZESColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is stored only through this parameterless property. The flagged
                ' overload has no setter, so bolNegative affects reads only and never what is
                ' stored.
                Me.SetField(Me(Me.dt760_140.PN10ZESColumn), value, Me.dt760_140.PN10ZESColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag through unchanged, so PN10ZES(False) gives the same result
        ''' as the plain PN10ZES getter, which always passes False.
        ''' </summary>
        Public Overloads ReadOnly Property PN10ZES(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is ReadOnly, so an assignment such as row.PN10ZES(True) = 5 does
                ' not compile. Writes must use the plain form, which VB picks because it is called
                ' with no argument.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10ZESColumn), Me.dt760_140.PN10ZESColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as PN10ZES. The plain getter fixes the flag to False, and only the
        ''' plain property can write.
        ''' </summary>
        Public Overloads Property PN10RecACEInn As Long
            Get
                ' The cell is read through the DataRow indexer before GetFieldlong runs. On a row
                ' whose state is Deleted, that indexer throws for the current version, so the
                ' exception comes from the row itself and GetFieldlong is never reached.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10RecACEInnColumn), Me.dt760_140.PN10RecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter also evaluates Me(column) as its first argument before SetField runs.
                ' A write to a deleted row therefore fails at that read, in the same way as the
                ' getter.
                Me.SetField(Me(Me.dt760_140.PN10RecACEInnColumn), value, Me.dt760_140.PN10RecACEInnColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN10RecACEInn(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads of PN10RecACEInn read the same cell. A value written through the
                ' plain setter is what this overload sees next, and only the flag passed to
                ' GetFieldlong differs between the two reads.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN10RecACEInnColumn), Me.dt760_140.PN10RecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PN11DaUnico, PN11DaRV and PN11 are separate stored columns. Nothing in this row
        ''' derives PN11 from the other two, so each one must be set on bridator own.
        ''' </summary>
        Public Overloads Property PN11DaUnico As Long
            Get
                ' In a row made by NewRow, a column with no default value holds DBNull.Value. That
                ' object is what GetFieldlong receives as its first argument, and the Long
                ' returned for an unset cell is decided there.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN11DaUnicoColumn), Me.dt760_140.PN11DaUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN11DaUnicoColumn), value, Me.dt760_140.PN11DaUnicoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN11DaUnico(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes to GetFieldlong unchanged, so PN11DaUnico(True) and
                ' PN11DaUnico(False) read the same stored cell. Any difference between their
                ' results comes only from how GetFieldlong treats the flag.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN11DaUnicoColumn), Me.dt760_140.PN11DaUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN11DaRV As Long
            Get
                ' The DataRow indexer only accepts a column object that belongs to this row's own
                ' table. If PN11DaRVColumn came from another table instance, the indexer would
                ' throw ArgumentException before any conversion takes place.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN11DaRVColumn), Me.dt760_140.PN11DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN11DaRVColumn), value, Me.dt760_140.PN11DaRVColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN11DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN11DaRVColumn), Me.dt760_140.PN11DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN11 As Long
            Get
                ' For example, with PN11DaUnico set to 100 and PN11DaRV set to 50, PN11 still
                ' returns whatever was last stored in its own cell. It shows 150 only after a
                ' caller assigns 150 through this setter.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN11Column), Me.dt760_140.PN11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN11Column), value, Me.dt760_140.PN11Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN11(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag passed here does not bring PN11DaUnico or PN11DaRV into the result.
                ' PN11(True) reads only the PN11 cell.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN11Column), Me.dt760_140.PN11Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN12 As Long
            Get
                ' Arguments are evaluated left to right, so the cell lookup runs before ColumnName
                ' is read. Any failure in the lookup is raised first.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN12Column), Me.dt760_140.PN12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN12Column), value, Me.dt760_140.PN12Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN12Column), Me.dt760_140.PN12Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN13 As Long
            Get
                ' PN13 and PN14 each have their own pair of overloads. Writing one of them does
                ' not reset or validate the other.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN13Column), Me.dt760_140.PN13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN13Column), value, Me.dt760_140.PN13Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN13Column), Me.dt760_140.PN13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN14 As Long
            Get
                ' The getter passes False as a fixed value. Code that needs the flagged reading of
                ' PN14 must call PN14(True) explicitly rather than the plain property.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN14Column), Me.dt760_140.PN14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN14Column), value, Me.dt760_140.PN14Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN14Column), Me.dt760_140.PN14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpSosRQ, CreIresRQ and EccIresRQ follow the same pair pattern. Each reads and
        ''' writes only bridator own column.
        ''' </summary>
        Public Overloads Property ImpSosRQ As Long
            Get
                ' Both the getter and the setter reach the cell through ImpSosRQColumn itself, not
                ' through a position. If the columns in the table are reordered, this property
                ' still reads and writes the same column.
                Return Me.GetFieldlong(Me(Me.dt760_140.ImpSosRQColumn), Me.dt760_140.ImpSosRQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.ImpSosRQColumn), value, Me.dt760_140.ImpSosRQColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.ImpSosRQColumn), Me.dt760_140.ImpSosRQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property CreIresRQ As Long
            Get
                ' CreIresRQ and EccIresRQ share no storage. Reading one never reflects a write to
                ' the other.
                Return Me.GetFieldlong(Me(Me.dt760_140.CreIresRQColumn), Me.dt760_140.CreIresRQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.CreIresRQColumn), value, Me.dt760_140.CreIresRQColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property CreIresRQ(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean overload is a separate property with the same name. Because it is
                ' ReadOnly, CreIresRQ(flag) can appear only on the right-hand side of an
                ' assignment.
                Return Me.GetFieldlong(Me(Me.dt760_140.CreIresRQColumn), Me.dt760_140.CreIresRQColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property EccIresRQ As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.EccIresRQColumn), Me.dt760_140.EccIresRQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.EccIresRQColumn), value, Me.dt760_140.EccIresRQColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property EccIresRQ(ByVal bolNegative As Boolean) As Long
            Get
                ' As with every flagged overload here, the caller's value is forwarded without
                ' being changed or defaulted.
                Return Me.GetFieldlong(Me(Me.dt760_140.EccIresRQColumn), Me.dt760_140.EccIresRQColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Tot* amounts are plain stored fields, not computed ones. Writing any other
        ''' amount in this row leaves them unchanged. Whatever fills them must run again after
        ''' the amounts they depend on change.
        ''' </summary>
        Public Overloads Property TotCred_IV As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.TotCred_IVColumn), Me.dt760_140.TotCred_IVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.TotCred_IVColumn), value, Me.dt760_140.TotCred_IVColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotCred_IV(ByVal bolNegative As Boolean) As Long
            Get
                ' TotCred_IV(True) reads the same cell as the plain TotCred_IV. Which value comes
                ' back for each flag is settled inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_140.TotCred_IVColumn), Me.dt760_140.TotCred_IVColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotRed_V and TotImp_V are independent columns. Setting one does not affect the
        ''' other.
        ''' </summary>
        Public Overloads Property TotRed_V As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.TotRed_VColumn), Me.dt760_140.TotRed_VColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.TotRed_VColumn), value, Me.dt760_140.TotRed_VColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotRed_V(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading TotRed_V with either flag does not touch TotImp_V, and the reverse is
                ' also true.
                Return Me.GetFieldlong(Me(Me.dt760_140.TotRed_VColumn), Me.dt760_140.TotRed_VColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotImp_V As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.TotImp_VColumn), Me.dt760_140.TotImp_VColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.TotImp_VColumn), value, Me.dt760_140.TotImp_VColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotImp_V(ByVal bolNegative As Boolean) As Long
            Get
                ' TotImp_V(False) gives the same result as the plain getter, since both pass False
                ' to GetFieldlong for the same cell.
                Return Me.GetFieldlong(Me(Me.dt760_140.TotImp_VColumn), Me.dt760_140.TotImp_VColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotNaz_VI and TotEst_VI are kept as two separate stored totals, with no check here
        ''' that they agree with any other field.
        ''' </summary>
        Public Overloads Property TotNaz_VI As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.TotNaz_VIColumn), Me.dt760_140.TotNaz_VIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new value reaches only the TotNaz_VI cell. TotEst_VI keeps its previous
                ' value until it is set separately.
                Me.SetField(Me(Me.dt760_140.TotNaz_VIColumn), value, Me.dt760_140.TotNaz_VIColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotNaz_VI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.TotNaz_VIColumn), Me.dt760_140.TotNaz_VIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property TotEst_VI As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.TotEst_VIColumn), Me.dt760_140.TotEst_VIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.TotEst_VIColumn), value, Me.dt760_140.TotEst_VIColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property TotEst_VI(ByVal bolNegative As Boolean) As Long
            Get
                ' TotEst_VI(flag) follows the same pattern as every other read-only overload in
                ' this row. It reads only its own cell and offers no way to write.
                Return Me.GetFieldlong(Me(Me.dt760_140.TotEst_VIColumn), Me.dt760_140.TotEst_VIColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PN31c1, PN31c2 and PN31c3 are three independent columns with identical accessors. A
        ''' new column added to this group needs bridator own column object in the table and bridator own
        ''' pair of properties here.
        ''' </summary>
        Public Overloads Property PN31c1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN31c1Column), Me.dt760_140.PN31c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN31c1Column), value, Me.dt760_140.PN31c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN31c1(ByVal bolNegative As Boolean) As Long
            Get
                ' PN31c1(True), PN31c2(True) and PN31c3(True) differ only in which column object
                ' they pass. The flag and the call sequence are the same for all three.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN31c1Column), Me.dt760_140.PN31c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN31c2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN31c2Column), Me.dt760_140.PN31c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN31c2Column), value, Me.dt760_140.PN31c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN31c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN31c2Column), Me.dt760_140.PN31c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property PN31c3 As Long
            Get
                ' The plain getter for PN31c3 passes False, the same value every plain getter in
                ' this row uses.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN31c3Column), Me.dt760_140.PN31c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_140.PN31c3Column), value, Me.dt760_140.PN31c3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PN31c3(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last flagged overload in the row type. Like the others, it reads the
                ' cell by column object and forwards the caller's flag to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_140.PN31c3Column), Me.dt760_140.PN31c3Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
