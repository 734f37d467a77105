' Exposes the cells of a row in the 760_005 table as typed properties, so callers read and write
' values by name rather than by looking up columns. Each numeric column gets a read-write Long
' property that reads through GetFieldlong with the flag fixed at False and writes through
' SetField. It also gets a read-only overload that passes a caller-chosen bolNegative flag to the
' same read. The one text column reads through GetFieldString and has no flag overload. Every
' accessor finds its column through the row's dt760_005 member, so that member must be set before
' any property is used. The properties keep no state of their own and may be called in any order.
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " _760_005 tabella "

        ''' <summary>
        ''' The getter hard-codes False as the last argument, so reading S11Piena_3_Ires gives
        ''' exactly what S11Piena_3_Ires(False) gives.
        ''' </summary>
        Public Property S11Piena_3_Ires() As Long
            Get
                ' The column object and bridator ColumnName both come from the same table member. If a
                ' column is renamed or swapped in the table, the cell lookup and the name passed
                ' to GetFieldlong stay in step.
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_3_IresColumn), Me.dt760_005.S11Piena_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the current cell content first, then the new value and the column
                ' name, so the base class has both old and new content in one call.
                Me.SetField(Me(Me.dt760_005.S11Piena_3_IresColumn), value, Me.dt760_005.S11Piena_3_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB lets this overload share its name with the parameterless property because it takes a
        ''' Boolean. It has no setter, so an assignment must go through the parameterless form
        ''' above; writing to S11Piena_3_Ires(True) does not compile.
        ''' </summary>
        Public ReadOnly Property S11Piena_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag reaches GetFieldlong unchanged. This line differs from the
                ' getter above only in that argument, so any change to how the cell is found must
                ' be made in both.
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_3_IresColumn), Me.dt760_005.S11Piena_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as S11Piena_3_Ires, but every reference points to S11Piena_4_IresColumn. A
        ''' block copied without renaming all four column references would quietly read or write
        ''' another column's cell.
        ''' </summary>
        Public Property S11Piena_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_4_IresColumn), Me.dt760_005.S11Piena_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Any Long is accepted and passed on; this property adds no range check, sign
                ' check or zero check before the write.
                Me.SetField(Me(Me.dt760_005.S11Piena_4_IresColumn), value, Me.dt760_005.S11Piena_4_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag form of S11Piena_4_Ires; with bolNegative False it returns the same value
        ''' as the plain getter.
        ''' </summary>
        Public ReadOnly Property S11Piena_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_4_IresColumn), Me.dt760_005.S11Piena_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for S11Piena_5_IresColumn, built the same way as the other numbered
        ''' S11Piena properties.
        ''' </summary>
        Public Property S11Piena_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_5_IresColumn), Me.dt760_005.S11Piena_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S11Piena_5_IresColumn), value, Me.dt760_005.S11Piena_5_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for the fifth S11Piena column; the column object and its ColumnName still come
        ''' from the same table member.
        ''' </summary>
        Public ReadOnly Property S11Piena_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_5_IresColumn), Me.dt760_005.S11Piena_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for S11Piena_6_IresColumn; the setter and getter share one column,
        ''' so a value written here is what the next plain read looks up.
        ''' </summary>
        Public Property S11Piena_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_6_IresColumn), Me.dt760_005.S11Piena_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S11Piena_6_IresColumn), value, Me.dt760_005.S11Piena_6_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form for S11Piena_6_Ires; as with the others, no setter, so it can only read.
        ''' </summary>
        Public ReadOnly Property S11Piena_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_6_IresColumn), Me.dt760_005.S11Piena_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PerdIll series starts here and uses the same getter/setter/overload layout as the
        ''' S11Piena series, bound to the PerdIll columns of dt760_005.
        ''' </summary>
        Public Property PerdIll_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_1_IresColumn), Me.dt760_005.PerdIll_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing a PerdIll value does not touch any TotPerdite column; the stored totals
                ' stay as they were until set on their own.
                Me.SetField(Me(Me.dt760_005.PerdIll_1_IresColumn), value, Me.dt760_005.PerdIll_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-driven read of PerdIll_1_Ires; it yields the plain getter's result when bolNegative
        ''' is False.
        ''' </summary>
        Public ReadOnly Property PerdIll_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_1_IresColumn), Me.dt760_005.PerdIll_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIll_2_IresColumn, the same shape as PerdIll_1_Ires.
        ''' </summary>
        Public Property PerdIll_2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_2_IresColumn), Me.dt760_005.PerdIll_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdIll_2_IresColumn), value, Me.dt760_005.PerdIll_2_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form of PerdIll_2_Ires; the flag is the only thing that differs from the plain
        ''' read.
        ''' </summary>
        Public ReadOnly Property PerdIll_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_2_IresColumn), Me.dt760_005.PerdIll_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIll_3_IresColumn.
        ''' </summary>
        Public Property PerdIll_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_3_IresColumn), Me.dt760_005.PerdIll_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdIll_3_IresColumn), value, Me.dt760_005.PerdIll_3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIll_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_3_IresColumn), Me.dt760_005.PerdIll_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIll_4_IresColumn; the getter passes False, the setter passes
        ''' no flag at all.
        ''' </summary>
        Public Property PerdIll_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_4_IresColumn), Me.dt760_005.PerdIll_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdIll_4_IresColumn), value, Me.dt760_005.PerdIll_4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIll_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_4_IresColumn), Me.dt760_005.PerdIll_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIll_5_IresColumn.
        ''' </summary>
        Public Property PerdIll_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_5_IresColumn), Me.dt760_005.PerdIll_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdIll_5_IresColumn), value, Me.dt760_005.PerdIll_5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdIll_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_5_IresColumn), Me.dt760_005.PerdIll_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for PerdIll_6_IresColumn, the last of the PerdIll series.
        ''' </summary>
        Public Property PerdIll_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_6_IresColumn), Me.dt760_005.PerdIll_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdIll_6_IresColumn), value, Me.dt760_005.PerdIll_6_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form of PerdIll_6_Ires, read-only like every other Boolean overload here.
        ''' </summary>
        Public ReadOnly Property PerdIll_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_6_IresColumn), Me.dt760_005.PerdIll_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Totals are stored columns read like any other. No accessor here derives them from the
        ''' PerdIll values, so nothing in this class keeps a total equal to the sum of bridator parts.
        ''' </summary>
        Public Property TotPerdite_1_Ires() As Long
            Get
                ' Reads the stored total exactly like a part value: with parts 10 and 20 and a
                ' stored total of 5, this returns 5, not 30.
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_1_IresColumn), Me.dt760_005.TotPerdite_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting a total writes only its own cell and leaves the PerdIll parts unchanged.
                Me.SetField(Me(Me.dt760_005.TotPerdite_1_IresColumn), value, Me.dt760_005.TotPerdite_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form of TotPerdite_1_Ires; the flag goes to GetFieldlong the same way as for the
        ''' part columns.
        ''' </summary>
        Public ReadOnly Property TotPerdite_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_1_IresColumn), Me.dt760_005.TotPerdite_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for TotPerdite_2_IresColumn, a stored value like TotPerdite_1_Ires.
        ''' </summary>
        Public Property TotPerdite_2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_2_IresColumn), Me.dt760_005.TotPerdite_2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.TotPerdite_2_IresColumn), value, Me.dt760_005.TotPerdite_2_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerdite_2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_2_IresColumn), Me.dt760_005.TotPerdite_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for TotPerdite_3_IresColumn.
        ''' </summary>
        Public Property TotPerdite_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_3_IresColumn), Me.dt760_005.TotPerdite_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.TotPerdite_3_IresColumn), value, Me.dt760_005.TotPerdite_3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerdite_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_3_IresColumn), Me.dt760_005.TotPerdite_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for TotPerdite_4_IresColumn.
        ''' </summary>
        Public Property TotPerdite_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_4_IresColumn), Me.dt760_005.TotPerdite_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.TotPerdite_4_IresColumn), value, Me.dt760_005.TotPerdite_4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerdite_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_4_IresColumn), Me.dt760_005.TotPerdite_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for TotPerdite_5_IresColumn.
        ''' </summary>
        Public Property TotPerdite_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_5_IresColumn), Me.dt760_005.TotPerdite_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.TotPerdite_5_IresColumn), value, Me.dt760_005.TotPerdite_5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerdite_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_5_IresColumn), Me.dt760_005.TotPerdite_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read-write accessor for TotPerdite_6_IresColumn, the last of the numbered series in this
        ''' region.
        ''' </summary>
        Public Property TotPerdite_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_6_IresColumn), Me.dt760_005.TotPerdite_6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.TotPerdite_6_IresColumn), value, Me.dt760_005.TotPerdite_6_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotPerdite_6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_6_IresColumn), Me.dt760_005.TotPerdite_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only String property here. It has no Boolean overload, and its getter calls
        ''' GetFieldString, which takes no flag argument.
        ''' </summary>
        Public Property PerdNoRip() As String
            Get
                ' The read resolves the column the same way as the Long accessors; only the base
                ' read method and the return type differ.
                Return Me.GetFieldString(Me(Me.dt760_005.PerdNoRipColumn), Me.dt760_005.PerdNoRipColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is passed to SetField as received. This class places no restriction
                ' on bridator length or allowed values.
                Me.SetField(Me(Me.dt760_005.PerdNoRipColumn), value, Me.dt760_005.PerdNoRipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A single Long column with no numbered series, but built in the same
        ''' getter/setter/overload shape as the numeric properties above.
        ''' </summary>
        Public Property PerdRicSocCed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRicSocCedColumn), Me.dt760_005.PerdRicSocCedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes through the same SetField call as the numeric columns, so the
                ' base class handles Long and String writes through one method name.
                Me.SetField(Me(Me.dt760_005.PerdRicSocCedColumn), value, Me.dt760_005.PerdRicSocCedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag form of PerdRicSocCed; with bolNegative False it matches the plain getter.
        ''' </summary>
        Public ReadOnly Property PerdRicSocCed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRicSocCedColumn), Me.dt760_005.PerdRicSocCedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

    End Class
End Class
