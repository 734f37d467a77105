' Exposes the decimal amounts of one row of a typed data set as properties on the nested
' _760_086Row class, which inherits DataRowBase while the outer class inherits DataSetBase. Every
' getter reads its cell through the DataRow indexer, using a column object taken from
' Me.dt760_086. It then passes that raw value, the column's name and a Boolean flag to the
' inherited GetFieldDec. Every setter passes the current cell, the new Decimal and the column name
' to the inherited SetField. Nineteen amounts, D_RF through D_FC, also have a read-only overload
' that forwards the flag, while D_RX has only the read/write form. The row holds no state of its
' own here, and each access looks the column up again, so no call order is required.
Partial Public Class ds760_086
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_086Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each amount follows one pattern: a read/write property that fixes the flag to False,
        ''' plus a read-only overload that takes the flag. Every accessor names bridator column
        ''' twice, once for the DataRow indexer and once for ColumnName. Both must point at the
        ''' same column, or one field's value is handled under another field's name. Copy the
        ''' whole pair when adding an amount and change every reference together.
        ''' </summary>
        Public Property D_RF() As Decimal
            Get
                ' The cell reaches GetFieldDec as the Object the indexer returns, and this getter
                ' does no null or type check of its own, so whatever a DBNull cell yields is
                ' decided inside GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RFColumn), Me.dt760_086.D_RFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Arguments are evaluated left to right, so the indexer read of the current cell
                ' happens before SetField runs; SetField therefore sees the old value, the new one
                ' and the name together.
                Me.SetField(Me(Me.dt760_086.D_RFColumn), value, Me.dt760_086.D_RFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares the D_RF name and differs only by bridator Boolean parameter. It is
        ''' ReadOnly, so writes go only through the parameterless D_RF. bolNegative reaches
        ''' GetFieldDec unchanged; this class adds no handling of bridator own for negative amounts.
        ''' </summary>
        Public ReadOnly Property D_RF(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This makes exactly the same call as the getter above when bolNegative is False,
                ' so D_RF(False) and D_RF always send identical arguments to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RFColumn), Me.dt760_086.D_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_TR() As Decimal
            Get
                ' The indexer uses the row's default version, so between BeginEdit and EndEdit
                ' this getter reads the proposed D_TR value rather than the committed one.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_TRColumn), Me.dt760_086.D_TRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Example: row.D_TR = 0D calls SetField with the current D_TR cell, 0D and
                ' D_TRColumn.ColumnName; zero gets no special case here.
                Me.SetField(Me(Me.dt760_086.D_TRColumn), value, Me.dt760_086.D_TRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_TR(ByVal bolNegative As Boolean) As Decimal
            Get
                ' D_TR(True) passes True straight through; any change in the returned amount comes
                ' from GetFieldDec alone.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_TRColumn), Me.dt760_086.D_TRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_OP() As Decimal
            Get
                ' D_OPColumn is fetched from Me.dt760_086 on every read; nothing is cached in the
                ' row, so the column object is resolved again each time.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_OPColumn), Me.dt760_086.D_OPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Because value is typed Decimal, row.D_OP = Nothing arrives here as 0D, and this
                ' setter cannot be used to store DBNull.
                Me.SetField(Me(Me.dt760_086.D_OPColumn), value, Me.dt760_086.D_OPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_OP(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read of D_OP shares the same indexer access, so it throws in the
                ' same cases as the parameterless getter.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_OPColumn), Me.dt760_086.D_OPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RJ() As Decimal
            Get
                ' If D_RJColumn did not belong to this row's table, the DataRow indexer would
                ' throw ArgumentException before GetFieldDec is reached.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RJColumn), Me.dt760_086.D_RJColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RJColumn), value, Me.dt760_086.D_RJColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RJ(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Only the flag differs from the D_RJ getter; the column and name arguments must
                ' stay identical between the two.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RJColumn), Me.dt760_086.D_RJColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_TN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_TNColumn), Me.dt760_086.D_TNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' A caller assigning a Double outside the Decimal range fails in its own
                ' conversion, with OverflowException, before this setter is entered.
                Me.SetField(Me(Me.dt760_086.D_TNColumn), value, Me.dt760_086.D_TNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_TN(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Reading D_TN(True) on a deleted row throws from the indexer, exactly like the
                ' unflagged getter does.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_TNColumn), Me.dt760_086.D_TNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_GN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_GNColumn), Me.dt760_086.D_GNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column name is read from D_GNColumn itself rather than typed as text, so
                ' renaming the column changes what SetField receives without editing this line.
                Me.SetField(Me(Me.dt760_086.D_GNColumn), value, Me.dt760_086.D_GNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_GN(ByVal bolNegative As Boolean) As Decimal
            Get
                ' D_GN(False) and D_GN return the same result, since both pass the same three
                ' arguments.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_GNColumn), Me.dt760_086.D_GNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_GC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_GCColumn), Me.dt760_086.D_GCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Even when the new value equals the stored one, SetField is still called; this
                ' setter makes no comparison of its own.
                Me.SetField(Me(Me.dt760_086.D_GCColumn), value, Me.dt760_086.D_GCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_GC(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The D_GC flag goes to GetFieldDec with no check or change.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_GCColumn), Me.dt760_086.D_GCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_PN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_PNColumn), Me.dt760_086.D_PNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_PNColumn), value, Me.dt760_086.D_PNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_PN(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The same pairing as every amount above, bound to D_PNColumn in the indexer and
                ' in ColumnName.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_PNColumn), Me.dt760_086.D_PNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_CE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_CEColumn), Me.dt760_086.D_CEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Assigning D_CE inside an edit that is later cancelled reverts through the
                ' DataRow's own edit handling, not through anything in this class.
                Me.SetField(Me(Me.dt760_086.D_CEColumn), value, Me.dt760_086.D_CEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_CE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_CEColumn), Me.dt760_086.D_CEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RIColumn), Me.dt760_086.D_RIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter evaluates the indexer first, so writing to a detached or deleted row
                ' can fail before SetField is called.
                Me.SetField(Me(Me.dt760_086.D_RIColumn), value, Me.dt760_086.D_RIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RIColumn), Me.dt760_086.D_RIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RMColumn), Me.dt760_086.D_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' D_RMColumn appears twice in this call; both occurrences must name the same
                ' column.
                Me.SetField(Me(Me.dt760_086.D_RMColumn), value, Me.dt760_086.D_RMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RMColumn), Me.dt760_086.D_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RQ() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RQColumn), Me.dt760_086.D_RQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RQColumn), value, Me.dt760_086.D_RQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RQ(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read for D_RQ needs no setter, because writes to the amount go
                ' through the parameterless D_RQ.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RQColumn), Me.dt760_086.D_RQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RUColumn), Me.dt760_086.D_RUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RUColumn), value, Me.dt760_086.D_RUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RU(ByVal bolNegative As Boolean) As Decimal
            Get
                ' A flagged read of D_RU on a row whose column is DBNull depends wholly on
                ' GetFieldDec, as this line passes the raw value on.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RUColumn), Me.dt760_086.D_RUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RV() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RVColumn), Me.dt760_086.D_RVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RVColumn), value, Me.dt760_086.D_RVColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RV(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same forwarding as the other flagged overloads, against D_RVColumn.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RVColumn), Me.dt760_086.D_RVColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RK() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RKColumn), Me.dt760_086.D_RKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RKColumn), value, Me.dt760_086.D_RKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RK(ByVal bolNegative As Boolean) As Decimal
            Get
                ' D_RK's flagged read touches only D_RKColumn; no other amount is read here.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RKColumn), Me.dt760_086.D_RKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_ROColumn), Me.dt760_086.D_ROColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_ROColumn), value, Me.dt760_086.D_ROColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RO(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag for D_RO is passed by value, so the caller's variable is never changed
                ' by this read.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_ROColumn), Me.dt760_086.D_ROColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RSColumn), Me.dt760_086.D_RSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RSColumn), value, Me.dt760_086.D_RSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RS(ByVal bolNegative As Boolean) As Decimal
            Get
                ' D_RS(True) and D_RS(False) read the same cell; they differ only in the flag
                ' given to GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RSColumn), Me.dt760_086.D_RSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_RZ() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RZColumn), Me.dt760_086.D_RZColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_RZColumn), value, Me.dt760_086.D_RZColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_RZ(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same forwarding pattern, bound to D_RZColumn in both the indexer and ColumnName.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RZColumn), Me.dt760_086.D_RZColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_FC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_FCColumn), Me.dt760_086.D_FCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_086.D_FCColumn), value, Me.dt760_086.D_FCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_FC(ByVal bolNegative As Boolean) As Decimal
            Get
                ' D_FC is the last amount in this class that has a flagged overload.
                Return Me.GetFieldDec(Me(Me.dt760_086.D_FCColumn), Me.dt760_086.D_FCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D_RX has only this read/write form, so every read of it passes False to GetFieldDec, and
        ''' no flagged read of D_RX exists in this class.
        ''' </summary>
        Public Property D_RX() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_086.D_RXColumn), Me.dt760_086.D_RXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The write follows the same SetField call shape as the other amounts, using
                ' D_RXColumn for both the cell and the name.
                Me.SetField(Me(Me.dt760_086.D_RXColumn), value, Me.dt760_086.D_RXColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
