' Gives typed Long access to the cells of one data row. The nested row class pairs each column
' with two accessors: a read-write property and a read-only overload that takes a Boolean. Each
' getter takes the raw cell from the row indexer, using the column object that dt760_005 exposes,
' and passes it with the column's name to the inherited GetFieldlong. Each setter passes the
' current cell, the new value and the column name to the inherited SetField. The class keeps no
' state of its own, and every accessor reads dt760_005 first, so that reference must already be
' set on the row before any accessor is used.
Partial Public Class ds760_005
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' The plain form of the S256c5 accessor pair: reading it is the same as calling the
        ''' Boolean overload below with False.
        ''' </summary>
        Public Property S256c5() As Long
            Get
                ' The cell is fetched with the row indexer before GetFieldlong runs, so a null or
                ' DBNull cell reaches GetFieldlong unchanged; this getter does no check of its own
                ' and leaves that case to the base method.
                Return Me.GetFieldlong(Me(Me.dt760_005.S256c5Column), Me.dt760_005.S256c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current content as its first argument and the new
                ' Long as its second, with the column name last; any comparison, conversion or
                ' change tracking happens in the base method, not here.
                Me.SetField(Me(Me.dt760_005.S256c5Column), value, Me.dt760_005.S256c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload chosen by argument count: row.S256c5 resolves to the property above,
        ''' row.S256c5(True) to this one; being ReadOnly, it cannot be the target of an assignment,
        ''' so writes must use the plain form.
        ''' </summary>
        Public ReadOnly Property S256c5(ByVal bolNegative As Boolean) As Long
            Get
                ' Unlike the plain getter, the flag is forwarded as given instead of the fixed
                ' False; for example, row.S256c5(False) returns exactly what row.S256c5 returns,
                ' because both end in the same call with the same three arguments.
                Return Me.GetFieldlong(Me(Me.dt760_005.S256c5Column), Me.dt760_005.S256c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same getter and setter pattern as S256c5, bound to the S261c1 column; nothing links this
        ''' value to S261c2.
        ''' </summary>
        Public Property S261c1() As Long
            Get
                ' The column name is read from the same column object used for the lookup, so the
                ' name GetFieldlong receives always matches the cell it was given.
                Return Me.GetFieldlong(Me(Me.dt760_005.S261c1Column), Me.dt760_005.S261c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S261c1Column), value, Me.dt760_005.S261c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of S261c1; only the third argument differs from the plain getter.
        ''' </summary>
        Public ReadOnly Property S261c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S261c1Column), Me.dt760_005.S261c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S261c2 pair; it follows the same two-accessor pattern and touches only its own
        ''' column.
        ''' </summary>
        Public Property S261c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S261c2Column), Me.dt760_005.S261c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A write here changes only the S261c2 cell; no other property in this row is
                ' recalculated from it.
                Me.SetField(Me(Me.dt760_005.S261c2Column), value, Me.dt760_005.S261c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S261c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S261c2Column), Me.dt760_005.S261c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S262c1 pair, with the same shape as the S261 pair above it.
        ''' </summary>
        Public Property S262c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S262c1Column), Me.dt760_005.S262c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S262c1Column), value, Me.dt760_005.S262c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S262c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean reaches GetFieldlong unchanged, so what it does to the result is
                ' decided there and is the same for every column in this class.
                Return Me.GetFieldlong(Me(Me.dt760_005.S262c1Column), Me.dt760_005.S262c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S262c2 pair; reading and writing go through the same base methods as the other
        ''' columns.
        ''' </summary>
        Public Property S262c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S262c2Column), Me.dt760_005.S262c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S262c2Column), value, Me.dt760_005.S262c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S262c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S262c2Column), Me.dt760_005.S262c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S470c3 pair; it is stored and read on its own, like the others.
        ''' </summary>
        Public Property S470c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S470c3Column), Me.dt760_005.S470c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S470c3Column), value, Me.dt760_005.S470c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S470c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S470c3Column), Me.dt760_005.S470c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S493Totale is stored like any other column: the getter reads the stored cell and does
        ''' not add up the other columns, so it holds only what was last written or loaded into it.
        ''' </summary>
        Public Property S493Totale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S493TotaleColumn), Me.dt760_005.S493TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning here does not update S493Reddito or any other column; code that needs
                ' them to agree must set each one itself.
                Me.SetField(Me(Me.dt760_005.S493TotaleColumn), value, Me.dt760_005.S493TotaleColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S493Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S493TotaleColumn), Me.dt760_005.S493TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S493Reddito is also a plain stored column, read and written independently of S493Totale.
        ''' </summary>
        Public Property S493Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S493RedditoColumn), Me.dt760_005.S493RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S493RedditoColumn), value, Me.dt760_005.S493RedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of S493Reddito, with the same argument order as the other overloads.
        ''' </summary>
        Public ReadOnly Property S493Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S493RedditoColumn), Me.dt760_005.S493RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S291 group holds four columns: PerPrec3, PerPrec2, PerPrec and Periodo. Each has bridator
        ''' own getter and setter, and none is computed from the others here.
        ''' </summary>
        Public Property S291PerPrec3() As Long
            Get
                ' Like the other getters, this looks up the column through dt760_005 on each read,
                ' so it does not cache the column or its value between calls.
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec3Column), Me.dt760_005.S291PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S291PerPrec3Column), value, Me.dt760_005.S291PerPrec3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here gives the same result as the plain S291PerPrec3 getter.
        ''' </summary>
        Public ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec3Column), Me.dt760_005.S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S291PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec2Column), Me.dt760_005.S291PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S291PerPrec2Column), value, Me.dt760_005.S291PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrec2Column), Me.dt760_005.S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S291PerPrec and S291PerPrec2 are separate columns; writing to one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property S291PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrecColumn), Me.dt760_005.S291PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S291PerPrecColumn), value, Me.dt760_005.S291PerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PerPrecColumn), Me.dt760_005.S291PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The fourth column of the S291 group, read and written through the same two base methods.
        ''' </summary>
        Public Property S291Periodo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PeriodoColumn), Me.dt760_005.S291PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S291PeriodoColumn), value, Me.dt760_005.S291PeriodoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload for S291Periodo; being ReadOnly, it cannot be assigned to.
        ''' </summary>
        Public ReadOnly Property S291Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S291PeriodoColumn), Me.dt760_005.S291PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This group has the same four-column layout as the S291 group, and each column is read
        ''' and written on bridator own.
        ''' </summary>
        Public Property S293PerPrec3() As Long
            Get
                ' Reads from the S293 columns, never the matching S291 ones, even though the two
                ' groups have the same member names.
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec3Column), Me.dt760_005.S293PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S293PerPrec3Column), value, Me.dt760_005.S293PerPrec3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value and the column name come from the same S293PerPrec3 column object, as in every
        ''' getter here.
        ''' </summary>
        Public ReadOnly Property S293PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec3Column), Me.dt760_005.S293PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S293PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec2Column), Me.dt760_005.S293PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S293PerPrec2Column), value, Me.dt760_005.S293PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrec2Column), Me.dt760_005.S293PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S293PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrecColumn), Me.dt760_005.S293PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S293PerPrecColumn), value, Me.dt760_005.S293PerPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PerPrecColumn), Me.dt760_005.S293PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The last column of the S293 group, handled like the S291Periodo pair.
        ''' </summary>
        Public Property S293Periodo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PeriodoColumn), Me.dt760_005.S293PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S293PeriodoColumn), value, Me.dt760_005.S293PeriodoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S293PeriodoColumn), Me.dt760_005.S293PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S295 group in this class has only three columns, PerPrec3, PerPrec2 and PerPrec,
        ''' with no Periodo accessor, so code that loops over the groups cannot expect a fourth
        ''' member here.
        ''' </summary>
        Public Property S295PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec3Column), Me.dt760_005.S295PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S295PerPrec3Column), value, Me.dt760_005.S295PerPrec3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S295PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec3Column), Me.dt760_005.S295PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The middle column of the S295 group, stored and read on its own.
        ''' </summary>
        Public Property S295PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec2Column), Me.dt760_005.S295PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S295PerPrec2Column), value, Me.dt760_005.S295PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S295PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrec2Column), Me.dt760_005.S295PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The plain read-write accessor for S295PerPrec, the last read-write property in the row
        ''' class.
        ''' </summary>
        Public Property S295PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrecColumn), Me.dt760_005.S295PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S295PerPrecColumn), value, Me.dt760_005.S295PerPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The last accessor in the row class: a read-only overload that forwards the caller's flag
        ''' for the S295PerPrec column.
        ''' </summary>
        Public ReadOnly Property S295PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' The column is looked up when the property is read, so a row whose dt760_005 has
                ' not been set fails here, as every other accessor would.
                Return Me.GetFieldlong(Me(Me.dt760_005.S295PerPrecColumn), Me.dt760_005.S295PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
