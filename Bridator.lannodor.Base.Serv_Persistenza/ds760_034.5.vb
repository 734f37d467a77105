' Gives typed Long access to columns of the row type nested in the ds760_034 data set. Every
' getter reads the cell through the row indexer, using a column object taken from dt760_034, and
' hands the cell, that column's name and a flag to the inherited GetFieldlong. Every setter passes
' the cell's current content, the new value and the column name to the inherited SetField. Most
' columns appear twice: a read/write property whose getter fixes the flag to False, and a
' read-only overload that forwards the caller's bolNegative. No fields are declared here, so each
' access goes back to the row and calls can come in any order.
Partial Public Class ds760_034
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 11,12,13,14,15,16,17,18
        ''' MATRICI: 6,7,8,9,10
        '''</summary>
        Public ReadOnly Property Q3BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Q3BS_CompColumn is used twice, once to index the row and once for its name, so
                ' the value and the reported name refer to the same column; mixing two columns in
                ' one call would read one cell under another's name.
                Return GetFieldlong(Me(Me.dt760_034.Q3BS_CompColumn), Me.dt760_034.Q3BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public Property Q4AS_Comp() As Long
            Get
                ' The flag is fixed to False here, so reading row.Q4AS_Comp sends GetFieldlong
                ' exactly the same arguments as row.Q4AS_Comp(False).
                Return GetFieldlong(Me(Me.dt760_034.Q4AS_CompColumn), Me.dt760_034.Q4AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The indexer read happens before SetField runs, so SetField receives the cell's
                ' present content alongside the new value rather than writing through the indexer
                ' itself.
                Me.SetField(Me(Me.dt760_034.Q4AS_CompColumn), value, Me.dt760_034.Q4AS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public ReadOnly Property Q4AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has no setter, so callers that want to pass a flag can only read;
                ' writes to this column go through the parameterless Q4AS_Comp.
                Return GetFieldlong(Me(Me.dt760_034.Q4AS_CompColumn), Me.dt760_034.Q4AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public Property Q4BS_Comp() As Long
            Get
                ' Q4BS_Comp uses its own Q4BS_CompColumn, so reading it never touches the
                ' Q4AS_Comp cell even though the two accessors are built the same way.
                Return GetFieldlong(Me(Me.dt760_034.Q4BS_CompColumn), Me.dt760_034.Q4BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Because the value parameter is Long, narrower integer arguments widen implicitly
                ' on assignment; any further conversion to the column's storage type is left to
                ' SetField.
                Me.SetField(Me(Me.dt760_034.Q4BS_CompColumn), value, Me.dt760_034.Q4BS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public ReadOnly Property Q4BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Nothing is cached between calls, so two reads with different flags, for example
                ' True and then False, each go back to the row and pass their own flag.
                Return GetFieldlong(Me(Me.dt760_034.Q4BS_CompColumn), Me.dt760_034.Q4BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 3,4,6,7
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q5S_Comp() As Long
            Get
                ' The getter and the setter both name Q5S_CompColumn, so a write followed by a
                ' read addresses the same cell.
                Return GetFieldlong(Me(Me.dt760_034.Q5S_CompColumn), Me.dt760_034.Q5S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Whatever checks or bookkeeping apply to a write happen inside SetField; this
                ' setter adds no range test of its own, so any Long is forwarded.
                Me.SetField(Me(Me.dt760_034.Q5S_CompColumn), value, Me.dt760_034.Q5S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 3,4,6,7
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q5S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative reaches GetFieldlong unchanged; the property does no
                ' work on the flag itself.
                Return GetFieldlong(Me(Me.dt760_034.Q5S_CompColumn), Me.dt760_034.Q5S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q6AS_Comp() As Long
            Get
                ' Q6AS_Comp follows the same read path as the other plain getters: the row indexer
                ' for the value, the column's ColumnName for the name, and False for the flag.
                Return GetFieldlong(Me(Me.dt760_034.Q6AS_CompColumn), Me.dt760_034.Q6AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Renaming or replacing Q6AS_CompColumn in dt760_034 must keep both arguments
                ' built from the same column object, or the value and the name would disagree.
                Me.SetField(Me(Me.dt760_034.Q6AS_CompColumn), value, Me.dt760_034.Q6AS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q6AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Being a parameterized property, this overload is called with an argument, for
                ' example row.Q6AS_Comp(True), and cannot be the target of an assignment.
                Return GetFieldlong(Me(Me.dt760_034.Q6AS_CompColumn), Me.dt760_034.Q6AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8,9
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public Property Q6BS_Att_S_Comp() As Long
            Get
                ' Q6BS_Att_S_Comp, Q6BS_Cre_S_Comp and Q6BS_Alt_S_Comp are three separate columns
                ' whose names differ by one segment. Each accessor must keep bridator own segment, or
                ' two properties will share one cell.
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Att_S_CompColumn), Me.dt760_034.Q6BS_Att_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter writes only the Att segment's column; the Cre and Alt columns below
                ' are untouched by this assignment.
                Me.SetField(Me(Me.dt760_034.Q6BS_Att_S_CompColumn), value, Me.dt760_034.Q6BS_Att_S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8,9
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public ReadOnly Property Q6BS_Att_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing False here gives the same call as reading the parameterless
                ' Q6BS_Att_S_Comp getter.
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Att_S_CompColumn), Me.dt760_034.Q6BS_Att_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8,9
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public Property Q6BS_Cre_S_Comp() As Long
            Get
                ' The Cre column is read through its own column object, so swapping it with
                ' Q6BS_Att_S_CompColumn would silently move reads onto the Att cell.
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Cre_S_CompColumn), Me.dt760_034.Q6BS_Cre_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the Att column, SetField receives the cell's current content first and
                ' the new value second, followed by the column name.
                Me.SetField(Me(Me.dt760_034.Q6BS_Cre_S_CompColumn), value, Me.dt760_034.Q6BS_Cre_S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8,9
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public ReadOnly Property Q6BS_Cre_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload forwards bolNegative for the Cre column; it shares no code path
                ' with the Att or Alt overloads beyond the inherited GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Cre_S_CompColumn), Me.dt760_034.Q6BS_Cre_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8,9
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public Property Q6BS_Alt_S_Comp() As Long
            Get
                ' The Alt column completes the trio of Q6BS columns; like the other two, the
                ' getter passes False as the flag.
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Alt_S_CompColumn), Me.dt760_034.Q6BS_Alt_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' An assignment here goes only to Q6BS_Alt_S_CompColumn, so the three Q6BS values
                ' can be set in any order without affecting one another through these setters.
                Me.SetField(Me(Me.dt760_034.Q6BS_Alt_S_CompColumn), value, Me.dt760_034.Q6BS_Alt_S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7,8,9
        ''' MATRICI: 1,2,3,4
        '''</summary>
        Public ReadOnly Property Q6BS_Alt_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller reading all three Q6BS columns with the same flag makes three separate
                ' GetFieldlong calls, one per column.
                Return GetFieldlong(Me(Me.dt760_034.Q6BS_Alt_S_CompColumn), Me.dt760_034.Q6BS_Alt_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 6,7
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q9S_Comp() As Long
            Get
                ' Q9S_Comp reads its own column; the flag False matches the default used by every
                ' parameterless getter in this class.
                Return GetFieldlong(Me(Me.dt760_034.Q9S_CompColumn), Me.dt760_034.Q9S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column name passed to SetField comes from the column object, not from a
                ' literal, so it follows any name the table gives the column.
                Me.SetField(Me(Me.dt760_034.Q9S_CompColumn), value, Me.dt760_034.Q9S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 6,7
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q9S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading row.Q9S_Comp(False) is equivalent to reading row.Q9S_Comp.
                Return GetFieldlong(Me(Me.dt760_034.Q9S_CompColumn), Me.dt760_034.Q9S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 7,8
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q10S_Comp() As Long
            Get
                ' Q10S_Comp follows the same pattern; its value is whatever GetFieldlong returns
                ' for the Q10S_CompColumn cell.
                Return GetFieldlong(Me(Me.dt760_034.Q10S_CompColumn), Me.dt760_034.Q10S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter runs the indexer read before SetField, so the current cell is fetched
                ' even when the new value equals it.
                Me.SetField(Me(Me.dt760_034.Q10S_CompColumn), value, Me.dt760_034.Q10S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 7,8
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q10S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload lets callers choose the flag per read without changing the stored
                ' value.
                Return GetFieldlong(Me(Me.dt760_034.Q10S_CompColumn), Me.dt760_034.Q10S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q11AS_Comp() As Long
            Get
                ' Q11AS_Comp takes its cell and name from Q11AS_CompColumn, separate from
                ' Q11BS_CompColumn below.
                Return GetFieldlong(Me(Me.dt760_034.Q11AS_CompColumn), Me.dt760_034.Q11AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes to Q11AS_Comp pass through SetField with the Q11AS column name, keeping
                ' the A and B columns apart.
                Me.SetField(Me(Me.dt760_034.Q11AS_CompColumn), value, Me.dt760_034.Q11AS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q11AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative True or False, the same cell is read; only the third argument
                ' to GetFieldlong changes.
                Return GetFieldlong(Me(Me.dt760_034.Q11AS_CompColumn), Me.dt760_034.Q11AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 11,12,13,14,15,16,17,18
        ''' MATRICI: 6,7,8,9,10
        '''</summary>
        Public Property Q11BS_Comp() As Long
            Get
                ' The Q11BS getter passes False; to request the other flag value, callers use the
                ' overload that follows.
                Return GetFieldlong(Me(Me.dt760_034.Q11BS_CompColumn), Me.dt760_034.Q11BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning Q11BS_Comp reads the Q11BS cell first and then hands old value, new
                ' value and name to SetField.
                Me.SetField(Me(Me.dt760_034.Q11BS_CompColumn), value, Me.dt760_034.Q11BS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 11,12,13,14,15,16,17,18
        ''' MATRICI: 6,7,8,9,10
        '''</summary>
        Public ReadOnly Property Q11BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload matches Q3BS_Comp's structure exactly but reads Q11BS_CompColumn
                ' instead.
                Return GetFieldlong(Me(Me.dt760_034.Q11BS_CompColumn), Me.dt760_034.Q11BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 8,9
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q12S_Comp() As Long
            Get
                ' Q12S_Comp reads through Q12S_CompColumn; an empty or unset cell is handled
                ' inside GetFieldlong, not here.
                Return GetFieldlong(Me(Me.dt760_034.Q12S_CompColumn), Me.dt760_034.Q12S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no guard of its own, so every assigned Long value is forwarded to
                ' SetField.
                Me.SetField(Me(Me.dt760_034.Q12S_CompColumn), value, Me.dt760_034.Q12S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 8,9
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q12S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded as given; no default is applied in this overload.
                Return GetFieldlong(Me(Me.dt760_034.Q12S_CompColumn), Me.dt760_034.Q12S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 3
        ''' MATRICI: 1,2
        '''</summary>
        Public Property Q13S_Comp() As Long
            Get
                ' Q13S_Comp uses the plain getter pattern with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt760_034.Q13S_CompColumn), Me.dt760_034.Q13S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes to Q13S_Comp reach the row only through SetField, with the name taken
                ' from Q13S_CompColumn.
                Me.SetField(Me(Me.dt760_034.Q13S_CompColumn), value, Me.dt760_034.Q13S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 3
        ''' MATRICI: 1,2
        '''</summary>
        Public ReadOnly Property Q13S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading with True and then with False returns two separate GetFieldlong results
                ' for the same cell.
                Return GetFieldlong(Me(Me.dt760_034.Q13S_CompColumn), Me.dt760_034.Q13S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6
        ''' MATRICI: 1,2
        '''</summary>
        Public Property Q14S_Comp() As Long
            Get
                ' Q14S_Comp reads its own column object for both the indexer and the name.
                Return GetFieldlong(Me(Me.dt760_034.Q14S_CompColumn), Me.dt760_034.Q14S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning a Long here changes only the Q14S_CompColumn cell through SetField.
                Me.SetField(Me(Me.dt760_034.Q14S_CompColumn), value, Me.dt760_034.Q14S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6
        ''' MATRICI: 1,2
        '''</summary>
        Public ReadOnly Property Q14S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload mirrors the getter above apart from the forwarded flag.
                Return GetFieldlong(Me(Me.dt760_034.Q14S_CompColumn), Me.dt760_034.Q14S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1
        ''' MATRICI: 1
        '''</summary>
        Public Property Q17TerrS_Comp() As Long
            Get
                ' Q17TerrS_Comp and Q17PartS_Comp below are separate columns whose names differ
                ' only in the middle segment, so each accessor must keep its own column object.
                Return GetFieldlong(Me(Me.dt760_034.Q17TerrS_CompColumn), Me.dt760_034.Q17TerrS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Terr setter writes through Q17TerrS_CompColumn only; the Part column is not
                ' affected.
                Me.SetField(Me(Me.dt760_034.Q17TerrS_CompColumn), value, Me.dt760_034.Q17TerrS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1
        ''' MATRICI: 1
        '''</summary>
        Public ReadOnly Property Q17TerrS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller-supplied flag is passed to GetFieldlong for the Terr column's cell.
                Return GetFieldlong(Me(Me.dt760_034.Q17TerrS_CompColumn), Me.dt760_034.Q17TerrS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2
        ''' MATRICI: 1,2
        '''</summary>
        Public Property Q17PartS_Comp() As Long
            Get
                ' The Part getter reads Q17PartS_CompColumn with the flag False.
                Return GetFieldlong(Me(Me.dt760_034.Q17PartS_CompColumn), Me.dt760_034.Q17PartS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the Part cell's current content, the new value and the Part
                ' column's name.
                Me.SetField(Me(Me.dt760_034.Q17PartS_CompColumn), value, Me.dt760_034.Q17PartS_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2
        ''' MATRICI: 1,2
        '''</summary>
        Public ReadOnly Property Q17PartS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged overload here, this one has only a getter.
                Return GetFieldlong(Me(Me.dt760_034.Q17PartS_CompColumn), Me.dt760_034.Q17PartS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7
        ''' MATRICI: 1,2,3,4,5,6,7,8,9
        '''</summary>
        Public Property Q18S_Comp() As Long
            Get
                ' Q18S_Comp reads through Q18S_CompColumn with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt760_034.Q18S_CompColumn), Me.dt760_034.Q18S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assignment forwards the Long unchanged to SetField with the Q18S column name.
                Me.SetField(Me(Me.dt760_034.Q18S_CompColumn), value, Me.dt760_034.Q18S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4,5,6,7
        ''' MATRICI: 1,2,3,4,5,6,7,8,9
        '''</summary>
        Public ReadOnly Property Q18S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload passes bolNegative through for the Q18S column.
                Return GetFieldlong(Me(Me.dt760_034.Q18S_CompColumn), Me.dt760_034.Q18S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4
        ''' MATRICI: 1,2,3
        '''</summary>
        Public Property Q20S_Comp() As Long
            Get
                ' Q20S_Comp reads its own column with the flag False, like the other parameterless
                ' getters.
                Return GetFieldlong(Me(Me.dt760_034.Q20S_CompColumn), Me.dt760_034.Q20S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter hands the current Q20S cell, the new value and the column name to
                ' SetField.
                Me.SetField(Me(Me.dt760_034.Q20S_CompColumn), value, Me.dt760_034.Q20S_CompColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''
        ''' TIPI: 
        ''' ELEMENTI: 1,2,3,4
        ''' MATRICI: 1,2,3
        '''</summary>
        Public ReadOnly Property Q20S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading row.Q20S_Comp(False) makes the same call as the parameterless getter;
                ' True changes only the flag argument.
                Return GetFieldlong(Me(Me.dt760_034.Q20S_CompColumn), Me.dt760_034.Q20S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
