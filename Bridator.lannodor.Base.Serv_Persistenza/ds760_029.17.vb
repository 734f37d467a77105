' Exposes each cell of a typed data row as a Long property. Most columns get a pair of members.
' The read/write property reads through the base helper GetFieldlong with the flag fixed at False.
' It writes through SetField(Of Long), passing the row's current value for that column, the new
' value and the column's name. The other member is a read-only overload that forwards the caller's
' bolNegative flag to the same helper, so X() and X(False) make the same call. No property
' computes one column from another: every getter returns only its own stored cell, and every
' setter writes only its own column.
Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Unlike the columns below, Q45c7 has no parameterless form and no setter in this class
        ''' body. Readers must pass bolNegative explicitly, and nothing here writes this column.
        ''' </summary>
        Public ReadOnly Property Q45c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q45c7Column), dt760_029.Q45c7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter hard-codes False for the flag, so Q46Periodo and Q46Periodo(False) issue the
        ''' identical GetFieldlong call. The setter hands SetField three things: the row's current
        ''' cell for this column (read through the Me indexer), the new Long value, and the column
        ''' name.
        ''' </summary>
        Public Property Q46Periodo() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PeriodoColumn), dt760_029.Q46PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q46PeriodoColumn), value, dt760_029.Q46PeriodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB overloads the property by its parameter list. This read-only form passes bolNegative
        ''' through unchanged, so any difference from the plain getter comes from GetFieldlong
        ''' alone.
        ''' </summary>
        Public ReadOnly Property Q46Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PeriodoColumn), dt760_029.Q46PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q46PerPrec4, Q46PerPrec3, Q46PerPrec2 and Q46PerPrec are four separate columns. Each
        ''' setter names only its own column object and ColumnName, so assigning one leaves the
        ''' other three as they were.
        ''' </summary>
        Public Property Q46PerPrec4() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrec4Column), dt760_029.Q46PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q46PerPrec4Column), value, dt760_029.Q46PerPrec4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag pass-through as the other overloads. With bolNegative False it returns exactly
        ''' what Q46PerPrec4 returns.
        ''' </summary>
        Public ReadOnly Property Q46PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrec4Column), dt760_029.Q46PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both the column object used by the Me indexer and the name handed to the helper come
        ''' from the same dt760_029 column property. The cell read and the name reported therefore
        ''' always refer to one column.
        ''' </summary>
        Public Property Q46PerPrec3() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrec3Column), dt760_029.Q46PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q46PerPrec3Column), value, dt760_029.Q46PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: callers who need to change Q46PerPrec3 must use the parameterless
        ''' property above.
        ''' </summary>
        Public ReadOnly Property Q46PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrec3Column), dt760_029.Q46PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A value assigned here, say 1200, is read back by Q46PerPrec2 and by Q46PerPrec2(False),
        ''' since both make the same GetFieldlong call.
        ''' </summary>
        Public Property Q46PerPrec2() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrec2Column), dt760_029.Q46PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q46PerPrec2Column), value, dt760_029.Q46PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q46PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrec2Column), dt760_029.Q46PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The unnumbered Q46PerPrec has its own column. It is not a sum or alias of the numbered
        ''' Q46PerPrec columns.
        ''' </summary>
        Public Property Q46PerPrec() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrecColumn), dt760_029.Q46PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q46PerPrecColumn), value, dt760_029.Q46PerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q46PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q46PerPrecColumn), dt760_029.Q46PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q47IntPass and Q47AIntPass are different columns despite the similar names. Nothing in
        ''' this row copies a value from one to the other.
        ''' </summary>
        Public Property Q47IntPass() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47IntPassColumn), dt760_029.Q47IntPassColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q47IntPassColumn), value, dt760_029.Q47IntPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47IntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47IntPassColumn), dt760_029.Q47IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain get/set over the Q47IntAtt column. The getter fixes the flag at False, as every
        ''' parameterless getter here does.
        ''' </summary>
        Public Property Q47IntAtt() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47IntAttColumn), dt760_029.Q47IntAttColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q47IntAttColumn), value, dt760_029.Q47IntAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47IntAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47IntAttColumn), dt760_029.Q47IntAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stores whatever value callers assign. The row does not recompute Q47AROLResiduo from the
        ''' other Q47 columns.
        ''' </summary>
        Public Property Q47AROLResiduo() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AROLResiduoColumn), dt760_029.Q47AROLResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q47AROLResiduoColumn), value, dt760_029.Q47AROLResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47AROLResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AROLResiduoColumn), dt760_029.Q47AROLResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Kept independently of Q47AIntPassDed and Q47AEccedenza. Setting this column does not
        ''' update either of them.
        ''' </summary>
        Public Property Q47AIntPass() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AIntPassColumn), dt760_029.Q47AIntPassColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q47AIntPassColumn), value, dt760_029.Q47AIntPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47AIntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AIntPassColumn), dt760_029.Q47AIntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Held in its own cell. The row never subtracts Q47AIntPassDed from Q47AIntPass or checks
        ''' one against the other.
        ''' </summary>
        Public Property Q47AIntPassDed() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AIntPassDedColumn), dt760_029.Q47AIntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q47AIntPassDedColumn), value, dt760_029.Q47AIntPassDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47AIntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AIntPassDedColumn), dt760_029.Q47AIntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the stored cell as it is. Q47AEccedenza is not derived here from the
        ''' deducted or passed amounts.
        ''' </summary>
        Public Property Q47AEccedenza() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AEccedenzaColumn), dt760_029.Q47AEccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q47AEccedenzaColumn), value, dt760_029.Q47AEccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q47AEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q47AEccedenzaColumn), dt760_029.Q47AEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ReddRF is one input column among the Q62 group. Its setter writes only this column.
        ''' </summary>
        Public Property Q62ReddRF() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ReddRFColumn), dt760_029.Q62ReddRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62ReddRFColumn), value, dt760_029.Q62ReddRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ReddRF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ReddRFColumn), dt760_029.Q62ReddRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written like the other Long columns. An assignment of 500 here changes Q62Fondi
        ''' and no other Q62 cell.
        ''' </summary>
        Public Property Q62Fondi() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62FondiColumn), dt760_029.Q62FondiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62FondiColumn), value, dt760_029.Q62FondiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Fondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62FondiColumn), dt760_029.Q62FondiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62daRS175c1 and Q62daRS175c2 are two separate columns, each with its own get/set pair
        ''' and flagged overload.
        ''' </summary>
        Public Property Q62daRS175c1() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62daRS175c1Column), dt760_029.Q62daRS175c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62daRS175c1Column), value, dt760_029.Q62daRS175c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62daRS175c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62daRS175c1Column), dt760_029.Q62daRS175c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Q62daRS175c1, bound to the Q62daRS175c2 column.
        ''' </summary>
        Public Property Q62daRS175c2() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62daRS175c2Column), dt760_029.Q62daRS175c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62daRS175c2Column), value, dt760_029.Q62daRS175c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62daRS175c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62daRS175c2Column), dt760_029.Q62daRS175c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62Redd is written only by bridator own setter, like every other column in this row. Changing
        ''' Q62ReddRF, Q62Fondi or the Q62daRS175 columns leaves it untouched.
        ''' </summary>
        Public Property Q62Redd() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ReddColumn), dt760_029.Q62ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62ReddColumn), value, dt760_029.Q62ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of Q62Redd. Its value follows only what the Q62Redd setter last stored.
        ''' </summary>
        Public ReadOnly Property Q62Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ReddColumn), dt760_029.Q62ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q62ImpEst is stored in its own column. Changing it does not alter Q62Totale, because no
        ''' setter here writes a second column.
        ''' </summary>
        Public Property Q62ImpEst() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpEstColumn), dt760_029.Q62ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62ImpEstColumn), value, dt760_029.Q62ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62ImpEstColumn), dt760_029.Q62ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns the stored Q62Totale cell. It does not add up Q62Redd, Q62ImpEst or
        ''' any other column, so changing those leaves this value as it was.
        ''' </summary>
        Public Property Q62Totale() As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62TotaleColumn), dt760_029.Q62TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt760_029.Q62TotaleColumn), value, dt760_029.Q62TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flagged overload. As with the others, Q62Totale(False) and Q62Totale make the
        ''' identical helper call.
        ''' </summary>
        Public ReadOnly Property Q62Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_029.Q62TotaleColumn), dt760_029.Q62TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
