' Exposes one record of the dataset as typed properties, each reading or writing exactly one
' column of the row. Every access looks up the cell through the row's indexer, using a column
' object reached through dt760_093. It then hands that cell and the column's name to a base-class
' helper: GetFieldlong or GetFieldShort on reads, and SetField(Of T) on writes. Each Long column
' has a read-write property plus a read-only overload taking bolNegative. The plain getter passes
' False and the overload passes the caller's flag, so both read the same cell. The Int16 columns
' have only the read-write form.
Partial Public Class ds760_093
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_093Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''The U517 Property
        '''</summary>
        Public Property U517() As Long
            Get
                ' The DataRow indexer with a DataColumn returns the raw cell as Object, which is
                ' DBNull.Value for a null cell. Turning that into a Long, including any handling
                ' of a missing value, therefore happens inside GetFieldlong. False is fixed as its
                ' third argument here. The column must belong to this row's table, or the indexer
                ' throws an ArgumentException.
                Return Me.GetFieldlong(Me(Me.dt760_093.U517Column), Me.dt760_093.U517Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value is read first and passed along with the new value and the
                ' column name, so every write goes through SetField rather than a direct indexer
                ' assignment. On a deleted row that first read throws
                ' DeletedRowInaccessibleException before anything is written.
                Me.SetField(Of Long)(Me(Me.dt760_093.U517Column), value, Me.dt760_093.U517Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U517 Property
        '''</summary>
        Public ReadOnly Property U517(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same cell as the plain getter; the only difference is that bolNegative
                ' is forwarded in place of False. So row.U517 and row.U517(False) make identical
                ' calls, while row.U517(True) lets GetFieldlong act on the flag. Being ReadOnly,
                ' this overload cannot be assigned, so writes must go through the parameterless
                ' property.
                Return Me.GetFieldlong(Me(Me.dt760_093.U517Column), Me.dt760_093.U517Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U518 Property
        '''</summary>
        Public Property U518() As Long
            Get
                ' U518 repeats the U517 pattern on its own column. A value of 250 assigned through
                ' the setter below lands in the same U518Column cell that this getter reads.
                Return Me.GetFieldlong(Me(Me.dt760_093.U518Column), Me.dt760_093.U518Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is typed Long, so an Integer argument widens implicitly. Under Option
                ' Strict On, a Double or Decimal argument needs an explicit narrowing conversion
                ' from the caller.
                Me.SetField(Of Long)(Me(Me.dt760_093.U518Column), value, Me.dt760_093.U518Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U518 Property
        '''</summary>
        Public ReadOnly Property U518(ByVal bolNegative As Boolean) As Long
            Get
                ' VB chooses this overload only when an argument list is written. A bare U518
                ' always binds to the read-write property above.
                Return Me.GetFieldlong(Me(Me.dt760_093.U518Column), Me.dt760_093.U518Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U519 Property
        '''</summary>
        Public Property U519() As Long
            Get
                ' Like every getter in this class, the column object is fetched twice, once to
                ' index the row and once for its ColumnName. Both must refer to U519Column, or the
                ' value and the name passed to GetFieldlong would disagree.
                Return Me.GetFieldlong(Me(Me.dt760_093.U519Column), Me.dt760_093.U519Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only U519Column. Neighbouring columns such as U518 and U520 keep their
                ' values.
                Me.SetField(Of Long)(Me(Me.dt760_093.U519Column), value, Me.dt760_093.U519Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U519 Property
        '''</summary>
        Public ReadOnly Property U519(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell as the U519 getter above, with the caller's flag passed through
                ' unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_093.U519Column), Me.dt760_093.U519Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U520 Property
        '''</summary>
        Public Property U520() As Long
            Get
                ' Plain read of U520Column with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U520Column), Me.dt760_093.U520Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setter for U520Column. When copying this pattern to a new column, the type
                ' argument of SetField must match the property type, here Long.
                Me.SetField(Of Long)(Me(Me.dt760_093.U520Column), value, Me.dt760_093.U520Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U520 Property
        '''</summary>
        Public ReadOnly Property U520(ByVal bolNegative As Boolean) As Long
            Get
                ' A result that differs from the plain U520 getter can only come from how
                ' GetFieldlong treats bolNegative, since both read the same cell.
                Return Me.GetFieldlong(Me(Me.dt760_093.U520Column), Me.dt760_093.U520Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U521 Property
        '''</summary>
        Public Property U521() As Long
            Get
                ' Plain read of U521Column with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U521Column), Me.dt760_093.U521Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes U521Column only, through SetField(Of Long).
                Me.SetField(Of Long)(Me(Me.dt760_093.U521Column), value, Me.dt760_093.U521Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U521 Property
        '''</summary>
        Public ReadOnly Property U521(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for U521Column.
                Return Me.GetFieldlong(Me(Me.dt760_093.U521Column), Me.dt760_093.U521Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U522LimComp Property
        '''</summary>
        Public Property U522LimComp() As Long
            Get
                ' U522LimComp has its own column, separate from the three U522c columns that
                ' follow. Setting any of them does not change this one.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522LimCompColumn), Me.dt760_093.U522LimCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes U522LimCompColumn through SetField(Of Long), passing the current cell as
                ' well.
                Me.SetField(Of Long)(Me(Me.dt760_093.U522LimCompColumn), value, Me.dt760_093.U522LimCompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U522LimComp Property
        '''</summary>
        Public ReadOnly Property U522LimComp(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for U522LimCompColumn.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522LimCompColumn), Me.dt760_093.U522LimCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U522c1 Property
        '''</summary>
        Public Property U522c1() As Long
            Get
                ' U522c1, U522c2 and U522c3 are three separate columns, each with bridator own
                ' getter, setter and bolNegative overload. Writing one leaves the other two
                ' unchanged.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522c1Column), Me.dt760_093.U522c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only U522c1Column. For example, setting U522c1 to 10 leaves whatever
                ' U522c2 and U522c3 already hold.
                Me.SetField(Of Long)(Me(Me.dt760_093.U522c1Column), value, Me.dt760_093.U522c1Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U522c1 Property
        '''</summary>
        Public ReadOnly Property U522c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for U522c1Column.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522c1Column), Me.dt760_093.U522c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U522c2 Property
        '''</summary>
        Public Property U522c2() As Long
            Get
                ' Plain read of U522c2Column with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522c2Column), Me.dt760_093.U522c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only U522c2Column.
                Me.SetField(Of Long)(Me(Me.dt760_093.U522c2Column), value, Me.dt760_093.U522c2Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U522c2 Property
        '''</summary>
        Public ReadOnly Property U522c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for U522c2Column.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522c2Column), Me.dt760_093.U522c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The U522c3 Property
        '''</summary>
        Public Property U522c3() As Long
            Get
                ' Plain read of U522c3Column with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522c3Column), Me.dt760_093.U522c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only U522c3Column.
                Me.SetField(Of Long)(Me(Me.dt760_093.U522c3Column), value, Me.dt760_093.U522c3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U522c3 Property
        '''</summary>
        Public ReadOnly Property U522c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for U522c3Column.
                Return Me.GetFieldlong(Me(Me.dt760_093.U522c3Column), Me.dt760_093.U522c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The SezVIC_3_TotResiduo Property
        '''</summary>
        Public Property SezVIC_3_TotResiduo() As Long
            Get
                ' Nothing here computes the value from other columns. SezVIC_3_TotResiduo is
                ' simply whatever its cell holds, and a caller must set it explicitly.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_3_TotResiduoColumn), Me.dt760_093.SezVIC_3_TotResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes SezVIC_3_TotResiduoColumn only; none of the U5xx columns are touched.
                Me.SetField(Of Long)(Me(Me.dt760_093.SezVIC_3_TotResiduoColumn), value, Me.dt760_093.SezVIC_3_TotResiduoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The SezVIC_3_TotResiduo Property
        '''</summary>
        Public ReadOnly Property SezVIC_3_TotResiduo(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for SezVIC_3_TotResiduoColumn.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_3_TotResiduoColumn), Me.dt760_093.SezVIC_3_TotResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The SezVIC_4_TotAmmEcc Property
        '''</summary>
        Public Property SezVIC_4_TotAmmEcc() As Long
            Get
                ' Stored cell read as Long. It is not derived from the SezVIC_4_TotResiduo
                ' property below, which reads its own column.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_4_TotAmmEccColumn), Me.dt760_093.SezVIC_4_TotAmmEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only SezVIC_4_TotAmmEccColumn.
                Me.SetField(Of Long)(Me(Me.dt760_093.SezVIC_4_TotAmmEccColumn), value, Me.dt760_093.SezVIC_4_TotAmmEccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The SezVIC_4_TotAmmEcc Property
        '''</summary>
        Public ReadOnly Property SezVIC_4_TotAmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for SezVIC_4_TotAmmEccColumn.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_4_TotAmmEccColumn), Me.dt760_093.SezVIC_4_TotAmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The SezVIC_4_TotResiduo Property
        '''</summary>
        Public Property SezVIC_4_TotResiduo() As Long
            Get
                ' Plain read of SezVIC_4_TotResiduoColumn with the flag fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_4_TotResiduoColumn), Me.dt760_093.SezVIC_4_TotResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only SezVIC_4_TotResiduoColumn.
                Me.SetField(Of Long)(Me(Me.dt760_093.SezVIC_4_TotResiduoColumn), value, Me.dt760_093.SezVIC_4_TotResiduoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The SezVIC_4_TotResiduo Property
        '''</summary>
        Public ReadOnly Property SezVIC_4_TotResiduo(ByVal bolNegative As Boolean) As Long
            Get
                ' Flag-forwarding overload for SezVIC_4_TotResiduoColumn.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_4_TotResiduoColumn), Me.dt760_093.SezVIC_4_TotResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The SezVIC_5_TotAmmEcc Property
        '''</summary>
        Public Property SezVIC_5_TotAmmEcc() As Long
            Get
                ' Plain read of SezVIC_5_TotAmmEccColumn with the flag fixed at False. This is the
                ' last Long column in the class.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_5_TotAmmEccColumn), Me.dt760_093.SezVIC_5_TotAmmEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only SezVIC_5_TotAmmEccColumn.
                Me.SetField(Of Long)(Me(Me.dt760_093.SezVIC_5_TotAmmEccColumn), value, Me.dt760_093.SezVIC_5_TotAmmEccColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The SezVIC_5_TotAmmEcc Property
        '''</summary>
        Public ReadOnly Property SezVIC_5_TotAmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                ' Last of the bolNegative overloads. The Int16 properties that follow have none.
                Return Me.GetFieldlong(Me(Me.dt760_093.SezVIC_5_TotAmmEccColumn), Me.dt760_093.SezVIC_5_TotAmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''The Provenienza Property
        '''</summary>
        Public Property Provenienza() As System.Int16
            Get
                ' GetFieldShort takes only the cell and the column name, with no flag. That is why
                ' the Int16 properties have no bolNegative overload.
                Return Me.GetFieldShort(Me(Me.dt760_093.ProvenienzaColumn), Me.dt760_093.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Int16 holds -32768 to 32767. Passing CShort(40000) throws OverflowException
                ' before this setter runs, so range checks belong to the caller.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.ProvenienzaColumn), value, Me.dt760_093.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezI Property
        '''</summary>
        Public Property NumSezI() As System.Int16
            Get
                ' Same two-argument read as Provenienza, applied to NumSezIColumn.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezIColumn), Me.dt760_093.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes NumSezIColumn through SetField(Of System.Int16).
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezIColumn), value, Me.dt760_093.NumSezIColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezVIA Property
        '''</summary>
        Public Property NumSezVIA() As System.Int16
            Get
                ' Plain Int16 read of NumSezVIAColumn.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezVIAColumn), Me.dt760_093.NumSezVIAColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezVIAColumn; NumSezVIB is a separate column.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezVIAColumn), value, Me.dt760_093.NumSezVIAColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezVIB Property
        '''</summary>
        Public Property NumSezVIB() As System.Int16
            Get
                ' Plain Int16 read of NumSezVIBColumn.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezVIBColumn), Me.dt760_093.NumSezVIBColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezVIBColumn.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezVIBColumn), value, Me.dt760_093.NumSezVIBColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezIV_TitEff Property
        '''</summary>
        Public Property NumSezIV_TitEff() As System.Int16
            Get
                ' Plain Int16 read of NumSezIV_TitEffColumn.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezIV_TitEffColumn), Me.dt760_093.NumSezIV_TitEffColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezIV_TitEffColumn; NumSezIV_Cumulo is unaffected.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezIV_TitEffColumn), value, Me.dt760_093.NumSezIV_TitEffColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezIV_Cumulo Property
        '''</summary>
        Public Property NumSezIV_Cumulo() As System.Int16
            Get
                ' Plain Int16 read of NumSezIV_CumuloColumn.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezIV_CumuloColumn), Me.dt760_093.NumSezIV_CumuloColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezIV_CumuloColumn.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezIV_CumuloColumn), value, Me.dt760_093.NumSezIV_CumuloColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezVIC_3 Property
        '''</summary>
        Public Property NumSezVIC_3() As System.Int16
            Get
                ' Plain Int16 read of NumSezVIC_3Column. It is independent of the Long column
                ' SezVIC_3_TotResiduo.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezVIC_3Column), Me.dt760_093.NumSezVIC_3Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezVIC_3Column.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezVIC_3Column), value, Me.dt760_093.NumSezVIC_3Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezVIC_4 Property
        '''</summary>
        Public Property NumSezVIC_4() As System.Int16
            Get
                ' Plain Int16 read of NumSezVIC_4Column.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezVIC_4Column), Me.dt760_093.NumSezVIC_4Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezVIC_4Column.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezVIC_4Column), value, Me.dt760_093.NumSezVIC_4Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The NumSezVIC_5 Property
        '''</summary>
        Public Property NumSezVIC_5() As System.Int16
            Get
                ' Plain Int16 read of NumSezVIC_5Column.
                Return Me.GetFieldShort(Me(Me.dt760_093.NumSezVIC_5Column), Me.dt760_093.NumSezVIC_5Column.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only NumSezVIC_5Column.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.NumSezVIC_5Column), value, Me.dt760_093.NumSezVIC_5Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''The U516_Flag Property
        '''</summary>
        Public Property U516_Flag() As System.Int16
            Get
                ' Typed Int16 rather than Boolean, so values other than 0 and 1 are stored as
                ' given. Nothing in this class restricts them.
                Return Me.GetFieldShort(Me(Me.dt760_093.U516_FlagColumn), Me.dt760_093.U516_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Writes only U516_FlagColumn. This is the last property of the row class.
                Me.SetField(Of System.Int16)(Me(Me.dt760_093.U516_FlagColumn), value, Me.dt760_093.U516_FlagColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
