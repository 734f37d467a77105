' Gives the typed row of ds760_289 a pair of accessors for each of a run of whole-number columns.
' Reads go through GetFieldlong and writes through SetField, both inherited from the base row. The
' parameterless property reads with the flag False and writes the assigned Long. Its one-argument
' twin only reads, and passes the caller's flag on unchanged. Every call gets the cell through the
' row indexer with a column object from dt760_289, and passes that same column's ColumnName with
' it. The accessors keep no state of their own and need no particular order of calls.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_289
    Inherits DataSetBase
    
    Partial Public Class _760_289Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Plain read and write of one stored whole-number amount. This property and bridator
        ''' one-argument twin both carry Overloads. Visual Basic requires that keyword on all
        ''' same-named members or on none, so any further overload of this name must carry it too.
        ''' </summary>
        Public Overloads Property NE25_ImpNazResc5() As Long
            Get
                ' Reads in three steps: the indexer returns the cell's current contents, which is
                ' DBNull.Value when the cell is empty; then the column's name is added; then the
                ' fixed flag False. How an empty cell or the flag turns into a Long is decided
                ' inside GetFieldlong, not here.
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc5Column), Me.dt760_289.NE25_ImpNazResc5Column.ColumnName, False)
            End Get
            Set
                ' The cell is read through the indexer before SetField runs, so SetField gets the
                ' old contents along with the new value. On a deleted row that read throws
                ' DeletedRowInaccessibleException, so a write to a deleted row fails before
                ' SetField is reached.
                SetField(Me(Me.dt760_289.NE25_ImpNazResc5Column), value, Me.dt760_289.NE25_ImpNazResc5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This form has no setter, so an assignment such as NE25_ImpNazResc5(True) = 5 does not
        ''' compile. Writes can only go through the parameterless form above.
        ''' </summary>
        Public Overloads ReadOnly Property NE25_ImpNazResc5(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the same call as the plain getter except that the caller supplies the
                ' flag. So NE25_ImpNazResc5(False) and NE25_ImpNazResc5 always hand GetFieldlong
                ' identical arguments.
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc5Column), Me.dt760_289.NE25_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each following pair repeats this pattern for one column. A new column needs both the
        ''' read-write property and the flagged read. Bridator own column object must appear in all three
        ''' calls, because a copied pair that keeps another column's object in any one place would
        ''' read or write the wrong cell.
        ''' </summary>
        Public Overloads Property NE25_ImpNazResc6() As Long
            Get
                ' The indexer accepts only a column object that belongs to this row's table. A
                ' column taken from another DataTable makes the read throw ArgumentException, even
                ' when that column has the same name.
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc6Column), Me.dt760_289.NE25_ImpNazResc6Column.ColumnName, False)
            End Get
            Set
                ' The property is typed Long, so a caller holding a Decimal or Double must convert
                ' it before assigning. A value outside the Long range fails in that conversion,
                ' before this setter runs.
                SetField(Me(Me.dt760_289.NE25_ImpNazResc6Column), value, Me.dt760_289.NE25_ImpNazResc6Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE25_ImpNazResc6(ByVal bolNegative As Boolean) As Long
            Get
                ' A call with a Boolean argument always resolves to this read-only overload. A
                ' call without one resolves to the read-write property, so both forms can share
                ' one name without ambiguity.
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc6Column), Me.dt760_289.NE25_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE25_ImpNazResc7() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc7Column), Me.dt760_289.NE25_ImpNazResc7Column.ColumnName, False)
            End Get
            Set
                ' ColumnName is read from the column object on every call, not stored here. If the
                ' column is renamed in the table, the name passed to SetField follows the rename
                ' with no change to this code.
                SetField(Me(Me.dt760_289.NE25_ImpNazResc7Column), value, Me.dt760_289.NE25_ImpNazResc7Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE25_ImpNazResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc7Column), Me.dt760_289.NE25_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE25_ImpNazResc8() As Long
            Get
                ' Nothing is cached between calls. Each read fetches the column object from
                ' dt760_289 again and reads the cell afresh, so a value changed through the table
                ' or another row reference shows up on the next read.
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc8Column), Me.dt760_289.NE25_ImpNazResc8Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE25_ImpNazResc8Column), value, Me.dt760_289.NE25_ImpNazResc8Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE25_ImpNazResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc8Column), Me.dt760_289.NE25_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE25_ImpNazResc9() As Long
            Get
                ' The NE25 pairs that end here and the NE26 pairs that follow are built the same
                ' way. The only difference between them is the column object they use.
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc9Column), Me.dt760_289.NE25_ImpNazResc9Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE25_ImpNazResc9Column), value, Me.dt760_289.NE25_ImpNazResc9Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE25_ImpNazResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE25_ImpNazResc9Column), Me.dt760_289.NE25_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc2() As Long
            Get
                ' No accessor in this class checks or limits the stored amount. Any rule on the
                ' values of NE26 columns has to be applied by the caller or inside GetFieldlong
                ' and SetField.
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc2Column), Me.dt760_289.NE26_ImpEstResc2Column.ColumnName, False)
            End Get
            Set
                ' A write touches only its own cell. Setting this column leaves every other NE25,
                ' NE26 and NE27 cell on the row as it was.
                SetField(Me(Me.dt760_289.NE26_ImpEstResc2Column), value, Me.dt760_289.NE26_ImpEstResc2Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc2Column), Me.dt760_289.NE26_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc3Column), Me.dt760_289.NE26_ImpEstResc3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE26_ImpEstResc3Column), value, Me.dt760_289.NE26_ImpEstResc3Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc3(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here changes only the third argument of the call. The cell that is
                ' read and the column name that is passed are the same as in the plain getter.
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc3Column), Me.dt760_289.NE26_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc4Column), Me.dt760_289.NE26_ImpEstResc4Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE26_ImpEstResc4Column), value, Me.dt760_289.NE26_ImpEstResc4Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc4Column), Me.dt760_289.NE26_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc5Column), Me.dt760_289.NE26_ImpEstResc5Column.ColumnName, False)
            End Get
            Set
                ' SetField is called with the column's name rather than its column object.
                ' Whatever SetField does with that name relies on it matching the column that the
                ' indexer read just before.
                SetField(Me(Me.dt760_289.NE26_ImpEstResc5Column), value, Me.dt760_289.NE26_ImpEstResc5Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc5Column), Me.dt760_289.NE26_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc6Column), Me.dt760_289.NE26_ImpEstResc6Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE26_ImpEstResc6Column), value, Me.dt760_289.NE26_ImpEstResc6Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc6Column), Me.dt760_289.NE26_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc7() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc7Column), Me.dt760_289.NE26_ImpEstResc7Column.ColumnName, False)
            End Get
            Set
                ' Because the setter reads the cell first, an exception from that read, such as on
                ' a deleted row, stops the write. The cell then keeps its earlier contents.
                SetField(Me(Me.dt760_289.NE26_ImpEstResc7Column), value, Me.dt760_289.NE26_ImpEstResc7Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc7Column), Me.dt760_289.NE26_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc8() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc8Column), Me.dt760_289.NE26_ImpEstResc8Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE26_ImpEstResc8Column), value, Me.dt760_289.NE26_ImpEstResc8Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc8Column), Me.dt760_289.NE26_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE26_ImpEstResc9() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc9Column), Me.dt760_289.NE26_ImpEstResc9Column.ColumnName, False)
            End Get
            Set
                ' A new NE26 column needs its own column object on dt760_289 before a pair like
                ' this one can compile. Both members reach the table only through that object.
                SetField(Me(Me.dt760_289.NE26_ImpEstResc9Column), value, Me.dt760_289.NE26_ImpEstResc9Column.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE26_ImpEstResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE26_ImpEstResc9Column), Me.dt760_289.NE26_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE27_TotNaz() As Long
            Get
                ' The NE27 total columns are stored and read independently. Nothing here computes
                ' them from the NE25 or NE26 amounts, so writing one of those amounts leaves
                ' NE27_TotNaz unchanged.
                Return GetFieldlong(Me(Me.dt760_289.NE27_TotNazColumn), Me.dt760_289.NE27_TotNazColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_289.NE27_TotNazColumn), value, Me.dt760_289.NE27_TotNazColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE27_TotNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_TotNazColumn), Me.dt760_289.NE27_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE27_TotEst() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_TotEstColumn), Me.dt760_289.NE27_TotEstColumn.ColumnName, False)
            End Get
            Set
                ' NE27_TotEst gets no special handling and is written like any other column of the
                ' row. Keeping it consistent with the NE26 amounts is up to the caller.
                SetField(Me(Me.dt760_289.NE27_TotEstColumn), value, Me.dt760_289.NE27_TotEstColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE27_TotEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_TotEstColumn), Me.dt760_289.NE27_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE27_Cred() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_CredColumn), Me.dt760_289.NE27_CredColumn.ColumnName, False)
            End Get
            Set
                ' NE27_Cred is written through the same SetField path as every other column. A
                ' value assigned here is stored as the given Long, with no adjustment made in this
                ' setter.
                SetField(Me(Me.dt760_289.NE27_CredColumn), value, Me.dt760_289.NE27_CredColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE27_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_CredColumn), Me.dt760_289.NE27_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE27_ValRif() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_ValRifColumn), Me.dt760_289.NE27_ValRifColumn.ColumnName, False)
            End Get
            Set
                ' NE27_ValRif follows the same pattern. The setter passes SetField the old cell
                ' contents, the new Long and the column name, in that order.
                SetField(Me(Me.dt760_289.NE27_ValRifColumn), value, Me.dt760_289.NE27_ValRifColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE27_ValRif(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_ValRifColumn), Me.dt760_289.NE27_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property NE27_QuoImpBranch() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_289.NE27_QuoImpBranchColumn), Me.dt760_289.NE27_QuoImpBranchColumn.ColumnName, False)
            End Get
            Set
                ' NE27_QuoImpBranch is the last pair of this row's accessors. A column added after
                ' it should copy this pair and then replace the column object in all three places.
                SetField(Me(Me.dt760_289.NE27_QuoImpBranchColumn), value, Me.dt760_289.NE27_QuoImpBranchColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property NE27_QuoImpBranch(ByVal bolNegative As Boolean) As Long
            Get
                ' This read returns whatever GetFieldlong returns for the cell and the flag. The
                ' row applies no further rounding, sign change or limit after that call.
                Return GetFieldlong(Me(Me.dt760_289.NE27_QuoImpBranchColumn), Me.dt760_289.NE27_QuoImpBranchColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
