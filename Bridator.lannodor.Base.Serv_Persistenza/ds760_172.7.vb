Imports Bridator.Framework.Base.Serv_DefBase



Partial Public Class ds760_172
	Inherits DataSetBase
	
	Partial Public Class _760_172Row
		Inherits DataRowBase
		
		
               ''' <summary>
               ''' Each code in this class gets the same pair: a read-write property with the flag
               ''' off and a read-only overload that takes the flag. The column object and bridator
               ''' ColumnName are both read from dt760_172 on every call, so the name passed on
               ''' always matches the table's current column name.
               ''' </summary>
               Public Property Tot_S1_Cod60() As System.Int64 
                   Get
                       ' The flag is fixed at False, so this getter returns what
                       ' Tot_S1_Cod60(False) returns. Each parameterless getter in this class
                       ' hard-codes the flag on bridator own. Changing the default means editing every
                       ' one of them.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod60Column), Me.dt760_172.Tot_S1_Cod60Column.ColumnName, False)
                   End Get
                       Set
                       ' The row indexer reads the current cell value before SetField runs, and
                       ' that value is passed along with the new one. On a row in the Deleted
                       ' state, that read throws DeletedRowInaccessibleException, so nothing is
                       ' written.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod60Column), value, Me.dt760_172.Tot_S1_Cod60Column.ColumnName)
                       End Set
               End Property
               
               ''' <summary>
               ''' VB overloads properties by their parameter list. So row.Tot_S1_Cod60 = x always
               ''' binds to the parameterless property above, and row.Tot_S1_Cod60(flag) can only
               ''' read.
               ''' </summary>
               Public ReadOnly Property Tot_S1_Cod60(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' bolNegative goes to GetFieldlong unchanged, so any sign handling happens
                       ' there and not in this class.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod60Column), Me.dt760_172.Tot_S1_Cod60Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' The codes in this class are not consecutive: after Tot_S1_Cod60 comes
               ''' Tot_S1_Cod62. Code that walks code numbers must therefore not assume each number
               ''' has a property.
               ''' </summary>
               Public Property Tot_S1_Cod62() As System.Int64 
                   Get
                       ' The row indexer with a column argument reads the default version. Between
                       ' BeginEdit and EndEdit that is the proposed value, otherwise the current
                       ' one, so this getter can return an edit that is not yet committed.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod62Column), Me.dt760_172.Tot_S1_Cod62Column.ColumnName, False)
                   End Get
                       Set
                       ' The argument order differs from GetFieldlong's. The old cell value comes
                       ' first, the new value second and the column name third. For example, if
                       ' the cell holds 3, then row.Tot_S1_Cod62 = 5 calls SetField(3, 5, name).
                       SetField(Me(Me.dt760_172.Tot_S1_Cod62Column), value, Me.dt760_172.Tot_S1_Cod62Column.ColumnName)
                       End Set
               End Property
               
               ''' <summary>
               ''' Calling Tot_S1_Cod62(False) makes the same GetFieldlong call as the parameterless
               ''' getter, so both return the same number for the same cell.
               ''' </summary>
               Public ReadOnly Property Tot_S1_Cod62(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' Reads hit the same deleted-row rule as writes. The indexer throws before
                       ' GetFieldlong runs, so neither overload can return a value from a row in
                       ' the Deleted state.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod62Column), Me.dt760_172.Tot_S1_Cod62Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' Each accessor names its column twice, once for the cell and once for ColumnName.
               ''' When adding a code, copy a whole pair and change every reference. A mismatch
               ''' would pass GetFieldlong one column's value under another column's name.
               ''' </summary>
               Public Property Tot_S1_Cod63() As System.Int64 
                   Get
                       ' This getter does no DBNull or null check. What a missing cell value turns
                       ' into is decided entirely inside GetFieldlong.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod63Column), Me.dt760_172.Tot_S1_Cod63Column.ColumnName, False)
                   End Get
                       Set
                       ' The setter does no range check of its own, so any Int64 reaches SetField,
                       ' including negative numbers and Int64.MinValue. Integer arguments at the
                       ' call site widen to Int64 implicitly.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod63Column), value, Me.dt760_172.Tot_S1_Cod63Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod63(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' Each read goes back to the row, with no caching. A value read before a
                       ' later setter call on the same row is not updated.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod63Column), Me.dt760_172.Tot_S1_Cod63Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' Tot_S1_Cod69 directly follows Tot_S1_Cod63 here, so codes 64 to 68 have no pair
               ''' in this class.
               ''' </summary>
               Public Property Tot_S1_Cod69() As System.Int64 
                   Get
                       ' The DataRow indexer throws ArgumentException if the column object does
                       ' not belong to this row's table. That check runs before GetFieldlong sees
                       ' anything.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod69Column), Me.dt760_172.Tot_S1_Cod69Column.ColumnName, False)
                   End Get
                       Set
                       ' The cell is read first, while the argument list is built, and SetField
                       ' runs only after that read succeeds. Any exception from the indexer
                       ' therefore leaves the cell unchanged.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod69Column), value, Me.dt760_172.Tot_S1_Cod69Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod69(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' Passing True or False is the only difference from the parameterless
                       ' getter. The cell and column name sent along are identical.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod69Column), Me.dt760_172.Tot_S1_Cod69Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod70() As System.Int64 
                   Get
                       ' The getter's declared type is Int64. Whatever GetFieldlong returns is
                       ' handed to the caller as Int64, with no further conversion in this class.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod70Column), Me.dt760_172.Tot_S1_Cod70Column.ColumnName, False)
                   End Get
                       Set
                       ' Whether SetField compares the old and new values, converts them or marks
                       ' the row as changed is decided there. This setter only supplies both
                       ' values and the name.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod70Column), value, Me.dt760_172.Tot_S1_Cod70Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod70(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' The column object is fetched again from dt760_172 on each call. A caller
                       ' holding a DataColumn from elsewhere cannot make this overload read a
                       ' different column.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod70Column), Me.dt760_172.Tot_S1_Cod70Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod71() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod71Column), Me.dt760_172.Tot_S1_Cod71Column.ColumnName, False)
                   End Get
                       Set
                       ' Arguments are evaluated left to right, so the cell read happens before
                       ' the column name is read. Both come from the same column object, so the
                       ' order does not change what is passed.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod71Column), value, Me.dt760_172.Tot_S1_Cod71Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod71(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' Reading Tot_S1_Cod71(True) twice in a row with no write in between gives
                       ' GetFieldlong the same inputs both times.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod71Column), Me.dt760_172.Tot_S1_Cod71Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod72() As System.Int64 
                   Get
                       ' Like every getter in this class, this one sets no field on the row, so it
                       ' can be called any number of times.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod72Column), Me.dt760_172.Tot_S1_Cod72Column.ColumnName, False)
                   End Get
                       Set
                       ' The new value is passed as given. Any rounding or clamping of the Int64
                       ' would have to happen inside SetField.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod72Column), value, Me.dt760_172.Tot_S1_Cod72Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod72(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod72Column), Me.dt760_172.Tot_S1_Cod72Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' The pairs are declared in ascending code order. Keeping that order when adding a
               ''' code makes the next and previous codes easy to find.
               ''' </summary>
               Public Property Tot_S1_Cod73() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod73Column), Me.dt760_172.Tot_S1_Cod73Column.ColumnName, False)
                   End Get
                       Set
                       SetField(Me(Me.dt760_172.Tot_S1_Cod73Column), value, Me.dt760_172.Tot_S1_Cod73Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod73(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' As with every flagged overload here, this property has only a Get. An
                       ' assignment with the flag argument does not compile.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod73Column), Me.dt760_172.Tot_S1_Cod73Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod74() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod74Column), Me.dt760_172.Tot_S1_Cod74Column.ColumnName, False)
                   End Get
                       Set
                       ' While the row is inside BeginEdit, the old value passed to SetField is
                       ' the proposed value, not the last committed one. The indexer reads the
                       ' default version.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod74Column), value, Me.dt760_172.Tot_S1_Cod74Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod74(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod74Column), Me.dt760_172.Tot_S1_Cod74Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' Tot_S1_Cod75 is followed by Tot_S1_Cod77, so code 76 has no pair.
               ''' </summary>
               Public Property Tot_S1_Cod75() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod75Column), Me.dt760_172.Tot_S1_Cod75Column.ColumnName, False)
                   End Get
                       Set
                       ' Like the other setters here, this one returns no result. A caller learns
                       ' of a failure only through an exception from the indexer or from SetField.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod75Column), value, Me.dt760_172.Tot_S1_Cod75Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod75(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod75Column), Me.dt760_172.Tot_S1_Cod75Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' Tot_S1_Cod77 and Tot_S1_Cod78 are consecutive, but Tot_S1_Cod79 has no pair. The
               ''' next property is Tot_S1_Cod80.
               ''' </summary>
               Public Property Tot_S1_Cod77() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod77Column), Me.dt760_172.Tot_S1_Cod77Column.ColumnName, False)
                   End Get
                       Set
                       SetField(Me(Me.dt760_172.Tot_S1_Cod77Column), value, Me.dt760_172.Tot_S1_Cod77Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod77(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' The flag value reaches GetFieldlong as typed, so True here and True on
                       ' any other code's overload are handled the same way.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod77Column), Me.dt760_172.Tot_S1_Cod77Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod78() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod78Column), Me.dt760_172.Tot_S1_Cod78Column.ColumnName, False)
                   End Get
                       Set
                       ' Assigning the same number the cell already holds still runs the indexer
                       ' read and calls SetField, with equal old and new values.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod78Column), value, Me.dt760_172.Tot_S1_Cod78Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod78(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod78Column), Me.dt760_172.Tot_S1_Cod78Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               ''' <summary>
               ''' After Tot_S1_Cod81, the next pair is Tot_S1_Cod85, so codes 82 to 84 have no
               ''' properties in this class.
               ''' </summary>
               Public Property Tot_S1_Cod80() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod80Column), Me.dt760_172.Tot_S1_Cod80Column.ColumnName, False)
                   End Get
                       Set
                       SetField(Me(Me.dt760_172.Tot_S1_Cod80Column), value, Me.dt760_172.Tot_S1_Cod80Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod80(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' On a row in the Deleted state, this overload throws just like the
                       ' parameterless getter.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod80Column), Me.dt760_172.Tot_S1_Cod80Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod81() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod81Column), Me.dt760_172.Tot_S1_Cod81Column.ColumnName, False)
                   End Get
                       Set
                       SetField(Me(Me.dt760_172.Tot_S1_Cod81Column), value, Me.dt760_172.Tot_S1_Cod81Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod81(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' GetFieldlong receives the cell, the name and the flag in that order. The
                       ' setter's SetField call puts the name last.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod81Column), Me.dt760_172.Tot_S1_Cod81Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod85() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod85Column), Me.dt760_172.Tot_S1_Cod85Column.ColumnName, False)
                   End Get
                       Set
                       ' Each setter writes only its own column. Updating several codes means one
                       ' SetField call per property assignment.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod85Column), value, Me.dt760_172.Tot_S1_Cod85Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod85(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod85Column), Me.dt760_172.Tot_S1_Cod85Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod86() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod86Column), Me.dt760_172.Tot_S1_Cod86Column.ColumnName, False)
                   End Get
                       Set
                       ' Assigning through this property never touches Tot_S1_Cod85 or
                       ' Tot_S1_Cod87. Each accessor references only the Tot_S1_Cod86 column.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod86Column), value, Me.dt760_172.Tot_S1_Cod86Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod86(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod86Column), Me.dt760_172.Tot_S1_Cod86Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod87() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod87Column), Me.dt760_172.Tot_S1_Cod87Column.ColumnName, False)
                   End Get
                       Set
                       SetField(Me(Me.dt760_172.Tot_S1_Cod87Column), value, Me.dt760_172.Tot_S1_Cod87Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod87(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' The flagged overload and the parameterless getter share no state. Calling
                       ' one does not change what the other returns.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod87Column), Me.dt760_172.Tot_S1_Cod87Column.ColumnName, bolNegative)
                   End Get
               End Property
               
               Public Property Tot_S1_Cod88() As System.Int64 
                   Get
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod88Column), Me.dt760_172.Tot_S1_Cod88Column.ColumnName, False)
                   End Get
                       Set
                       ' Tot_S1_Cod88 is the last pair in this class. A new higher code would go
                       ' after this one to keep the ascending order.
                       SetField(Me(Me.dt760_172.Tot_S1_Cod88Column), value, Me.dt760_172.Tot_S1_Cod88Column.ColumnName)
                       End Set
               End Property
               
               Public ReadOnly Property Tot_S1_Cod88(ByVal bolNegative As Boolean) As System.Int64 
                   Get
                       ' Like every flagged getter in this class, this one reads the cell afresh
                       ' on each call and returns GetFieldlong's result unchanged.
                       Return GetFieldlong(Me(Me.dt760_172.Tot_S1_Cod88Column), Me.dt760_172.Tot_S1_Cod88Column.ColumnName, bolNegative)
                   End Get
               End Property
               
	End Class 'END CLASS DEFINITION _760_172Row
	
End Class 'END CLASS DEFINITION ds760_172
