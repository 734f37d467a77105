Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount has two accessors under one name: this read-write property and a
        ''' read-only overload that takes a sign flag. The plain getter passes False, so
        ''' EccDiffIRES_C and EccDiffIRES_C(False) return the same value.
        ''' </summary>
        Public Property EccDiffIRES_C() As Long
            Get
                ' The column object and the name passed with it come from the same column.
                ' Keep them paired when editing, because mixing two columns here would give
                ' one field's value together with another field's name.
                Return Me.GetFieldlong(Me(dtBIL_008.EccDiffIRES_CColumn), dtBIL_008.EccDiffIRES_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing is only possible through this parameterless setter. The overload
                ' with the sign flag has no Set block.
                Me.SetField(Me(dtBIL_008.EccDiffIRES_CColumn), Value, dtBIL_008.EccDiffIRES_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag goes straight to GetFieldlong, unchanged. This overload cannot store
        ''' anything, so an adjusted value has to be assigned through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property EccDiffIRES_C(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(...) reads the cell through the DataRow indexer keyed by a DataColumn; on a
                ' deleted row that read throws before GetFieldlong is reached, and a column that
                ' does not belong to this row's table raises an ArgumentException.
                Return Me.GetFieldlong(Me(dtBIL_008.EccDiffIRES_CColumn), dtBIL_008.EccDiffIRES_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _P and _C members with the same stem map to separate columns and share no
        ''' storage. Setting one leaves the other unchanged.
        ''' </summary>
        Public Property EccRivDiffIRES_P() As Long
            Get
                ' Reading EccRivDiffIRES_P gives exactly what EccRivDiffIRES_P(False) gives; a
                ' caller that needs the flag set has to use the overload, because this getter
                ' fixes it at False.
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivDiffIRES_PColumn), dtBIL_008.EccRivDiffIRES_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is not checked here. Any Long from -9,223,372,036,854,775,808 to
                ' 9,223,372,036,854,775,807 goes to SetField as it is, so an amount of
                ' 3,000,000,000, which is too large for Integer, is still accepted.
                Me.SetField(Me(dtBIL_008.EccRivDiffIRES_PColumn), Value, dtBIL_008.EccRivDiffIRES_PColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload whenever one Boolean argument is supplied, so
        ''' EccRivDiffIRES_P(amount &lt; 0) hands the result of the comparison to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property EccRivDiffIRES_P(ByVal bolNegative As Boolean) As Long
            Get
                ' dtBIL_008 is consulted twice on each read, once for the cell and once for the
                ' name, and both lookups go through the same column property.
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivDiffIRES_PColumn), dtBIL_008.EccRivDiffIRES_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter of each property name one column; if they ever named different
        ''' columns, a value written here would not be what the next read returns.
        ''' </summary>
        Public Property EccRivDiffIRES_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivDiffIRES_CColumn), dtBIL_008.EccRivDiffIRES_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell's present content, read before SetField runs, so
                ' SetField receives the content as it was before this assignment alongside the new
                ' Value.
                Me.SetField(Me(dtBIL_008.EccRivDiffIRES_CColumn), Value, dtBIL_008.EccRivDiffIRES_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is an ordinary parameter and is not kept on the row, so each read chooses it
        ''' afresh, and reads that alternate between True and False do not influence each other.
        ''' </summary>
        Public ReadOnly Property EccRivDiffIRES_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivDiffIRES_CColumn), dtBIL_008.EccRivDiffIRES_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffIRESPrec_P() As Long
            Get
                ' A cell holding DBNull reaches GetFieldlong as DBNull.Value rather than Nothing;
                ' how that becomes a Long is settled there, not here.
                Return Me.GetFieldlong(Me(dtBIL_008.DiffIRESPrec_PColumn), dtBIL_008.DiffIRESPrec_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Integer and Short values widen to Long without a cast, while a Decimal or Double
                ' needs an explicit conversion when Option Strict is On.
                Me.SetField(Me(dtBIL_008.DiffIRESPrec_PColumn), Value, dtBIL_008.DiffIRESPrec_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffIRESPrec_P(ByVal bolNegative As Boolean) As Long
            Get
                ' DiffIRESPrec_P(True) and DiffIRESPrec_C(True) read two separate columns, each
                ' passed through GetFieldlong with the same flag.
                Return Me.GetFieldlong(Me(dtBIL_008.DiffIRESPrec_PColumn), dtBIL_008.DiffIRESPrec_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffIRESPrec_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.DiffIRESPrec_CColumn), dtBIL_008.DiffIRESPrec_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.DiffIRESPrec_CColumn), Value, dtBIL_008.DiffIRESPrec_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffIRESPrec_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.DiffIRESPrec_CColumn), dtBIL_008.DiffIRESPrec_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccAntIRES_P() As Long
            Get
                ' Each amount is a Long, so a sum such as AccAntIRES_P + AccAntIRES_C uses Long
                ' arithmetic and raises OverflowException past Long.MaxValue unless the project
                ' removes integer overflow checks.
                Return Me.GetFieldlong(Me(dtBIL_008.AccAntIRES_PColumn), dtBIL_008.AccAntIRES_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.AccAntIRES_PColumn), Value, dtBIL_008.AccAntIRES_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccAntIRES_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.AccAntIRES_PColumn), dtBIL_008.AccAntIRES_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccAntIRES_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.AccAntIRES_CColumn), dtBIL_008.AccAntIRES_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A value stored here can be read back at once through AccAntIRES_C or
                ' AccAntIRES_C(flag), since both getters use the column this setter writes.
                Me.SetField(Me(dtBIL_008.AccAntIRES_CColumn), Value, dtBIL_008.AccAntIRES_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccAntIRES_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.AccAntIRES_CColumn), dtBIL_008.AccAntIRES_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivAntIRES_P() As Long
            Get
                ' RivAntIRES_P and EccRivAntIRES_P differ only by the Ecc prefix and map to
                ' different columns, so check the dtBIL_008 column name when editing either one.
                Return Me.GetFieldlong(Me(dtBIL_008.RivAntIRES_PColumn), dtBIL_008.RivAntIRES_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.RivAntIRES_PColumn), Value, dtBIL_008.RivAntIRES_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivAntIRES_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.RivAntIRES_PColumn), dtBIL_008.RivAntIRES_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RivAntIRES_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.RivAntIRES_CColumn), dtBIL_008.RivAntIRES_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter's first argument is read from the row on every call, and nothing here
                ' compares it with Value, so SetField is called even when the new amount equals
                ' the current content.
                Me.SetField(Me(dtBIL_008.RivAntIRES_CColumn), Value, dtBIL_008.RivAntIRES_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivAntIRES_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.RivAntIRES_CColumn), dtBIL_008.RivAntIRES_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccAntIRES_P() As Long
            Get
                ' An amount added to this row class would follow the shape used here: a plain read
                ' with False, a write through SetField, and a read-only overload forwarding the
                ' flag.
                Return Me.GetFieldlong(Me(dtBIL_008.EccAntIRES_PColumn), dtBIL_008.EccAntIRES_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.EccAntIRES_PColumn), Value, dtBIL_008.EccAntIRES_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccAntIRES_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccAntIRES_PColumn), dtBIL_008.EccAntIRES_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccAntIRES_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccAntIRES_CColumn), dtBIL_008.EccAntIRES_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter returns nothing, so whatever SetField does with an unusable value is
                ' the only outcome a caller sees.
                Me.SetField(Me(dtBIL_008.EccAntIRES_CColumn), Value, dtBIL_008.EccAntIRES_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccAntIRES_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccAntIRES_CColumn), dtBIL_008.EccAntIRES_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccRivAntIRES_P() As Long
            Get
                ' The property exposes only Long; the conversion from the cell's stored Object to
                ' Long happens inside GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivAntIRES_PColumn), dtBIL_008.EccRivAntIRES_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.EccRivAntIRES_PColumn), Value, dtBIL_008.EccRivAntIRES_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccRivAntIRES_P(ByVal bolNegative As Boolean) As Long
            Get
                ' EccRivAntIRES_P(True) and EccRivAntIRES_P(False) read one and the same cell, so
                ' any difference between their results comes only from the flag inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivAntIRES_PColumn), dtBIL_008.EccRivAntIRES_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccRivAntIRES_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivAntIRES_CColumn), dtBIL_008.EccRivAntIRES_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.EccRivAntIRES_CColumn), Value, dtBIL_008.EccRivAntIRES_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccRivAntIRES_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.EccRivAntIRES_CColumn), dtBIL_008.EccRivAntIRES_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AntIRESPrec_P() As Long
            Get
                ' AntIRESPrec_P and DiffIRESPrec_P share the Prec suffix but not a column, so
                ' updating one of them leaves the other as it was.
                Return Me.GetFieldlong(Me(dtBIL_008.AntIRESPrec_PColumn), dtBIL_008.AntIRESPrec_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.AntIRESPrec_PColumn), Value, dtBIL_008.AntIRESPrec_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AntIRESPrec_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.AntIRESPrec_PColumn), dtBIL_008.AntIRESPrec_PColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AntIRESPrec_C() As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.AntIRESPrec_CColumn), dtBIL_008.AntIRESPrec_CColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Because the setter reads the cell first, assigning AntIRESPrec_C on a deleted
                ' row throws at that read, and SetField is never reached.
                Me.SetField(Me(dtBIL_008.AntIRESPrec_CColumn), Value, dtBIL_008.AntIRESPrec_CColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AntIRESPrec_C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dtBIL_008.AntIRESPrec_CColumn), dtBIL_008.AntIRESPrec_CColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffAntIRAP_P() As Long
            Get
                ' DiffAntIRAP_P reads through the same helper as the IRES amounts, and only the
                ' column differs, so the flag reaches GetFieldlong in the same way.
                Return Me.GetFieldlong(Me(dtBIL_008.DiffAntIRAP_PColumn), dtBIL_008.DiffAntIRAP_PColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtBIL_008.DiffAntIRAP_PColumn), Value, dtBIL_008.DiffAntIRAP_PColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffAntIRAP_P(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged, as in the other overloads, so any
                ' change to how bolNegative is honoured belongs in GetFieldlong, where it applies
                ' to every overload in this row at once.
                Return Me.GetFieldlong(Me(dtBIL_008.DiffAntIRAP_PColumn), dtBIL_008.DiffAntIRAP_PColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
