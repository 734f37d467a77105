' Exposes a group of Long-valued columns on the row type of a typed dataset, giving each column
' one read/write property and one read-only overload that takes a Boolean. Every getter reads the
' row's current cell through the DataRow indexer and passes that raw object, the column name and a
' flag to GetFieldlong, which produces the Long. Every setter passes the current cell value, the
' new value and the column name to SetField. Column objects come from the row's dt760_122
' accessor, so the table must define a matching column for each property. The properties hold no
' state of their own, and the DataRow is the only storage.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_122
    Inherits DataSetBase
    
    
    Partial Public Class _760_122Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The parameterless form is used for both reading and writing. Reading it gives the same
        ''' result as calling Tot_S1_CodH4(False), because both getters make the same GetFieldlong
        ''' call with False as the flag.
        ''' </summary>
        Public Property Tot_S1_CodH4() As Long
            Get
                ' Me(column) is evaluated before GetFieldlong runs. A DBNull cell therefore
                ' reaches GetFieldlong as DBNull.Value, and on a row in the Deleted state the
                ' DataRow indexer throws before any conversion happens.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH4Column), Me.dt760_122.Tot_S1_CodH4Column.ColumnName, False)
            End Get
            Set
                ' SetField receives the current cell value first and the new value second, so it
                ' has both to work with. The assignment itself is left to SetField rather than
                ' done here.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodH4Column), value, Me.dt760_122.Tot_S1_CodH4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB accepts this overload because its parameter list differs from the property above. It
        ''' has no setter, so writing with a flag argument does not compile; writes must go through
        ''' the parameterless form.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH4(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged as the third argument. How it changes the
                ' returned Long is decided inside GetFieldlong, not here.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH4Column), Me.dt760_122.Tot_S1_CodH4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This pair follows the same pattern as H4 but is bound to Tot_S1_CodH5Column. Renaming
        ''' the column means changing all four references in the pair: in the getter, in the setter
        ''' and in the overload.
        ''' </summary>
        Public Property Tot_S1_CodH5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH5Column), Me.dt760_122.Tot_S1_CodH5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodH5Column), value, Me.dt760_122.Tot_S1_CodH5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With False, this returns exactly what the parameterless Tot_S1_CodH5 returns, since the
        ''' two calls differ only in the third argument.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH5Column), Me.dt760_122.Tot_S1_CodH5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The field codes are not contiguous. Each pair maps only to the column with bridator own name,
        ''' so adding a code means adding both bridator column on the table and bridator pair here.
        ''' </summary>
        Public Property Tot_S1_CodH8() As Long
            Get
                ' Both the getter and the setter resolve the column through Me.dt760_122, so the
                ' row keeps no copy of the column or of its value between calls.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH8Column), Me.dt760_122.Tot_S1_CodH8Column.ColumnName, False)
            End Get
            Set
                ' The value is typed Long, so assigning Nothing stores 0 rather than DBNull.
                ' Clearing the cell needs the DataRow API directly.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodH8Column), value, Me.dt760_122.Tot_S1_CodH8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the read-only H8 overload. There is no flag-taking counterpart for writes.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodH8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH8Column), Me.dt760_122.Tot_S1_CodH8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodH9() As Long
            Get
                ' The getter and setter of each pair must name the same column object. If they
                ' named different ones, a value written through the setter would not be the one
                ' read back.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH9Column), Me.dt760_122.Tot_S1_CodH9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodH9Column), value, Me.dt760_122.Tot_S1_CodH9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodH9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodH9Column), Me.dt760_122.Tot_S1_CodH9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' For example, row.Tot_S1_CodI1 and row.Tot_S1_CodI1(False) produce identical GetFieldlong
        ''' calls, with the same cell, the same column name and False, so their results cannot
        ''' differ.
        ''' </summary>
        Public Property Tot_S1_CodI1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI1Column), Me.dt760_122.Tot_S1_CodI1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI1Column), value, Me.dt760_122.Tot_S1_CodI1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True here is the only way to ask GetFieldlong for the True-flag reading of I1.
        ''' The parameterless form always passes False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI1Column), Me.dt760_122.Tot_S1_CodI1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodI2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI2Column), Me.dt760_122.Tot_S1_CodI2Column.ColumnName, False)
            End Get
            Set
                ' Writing the value the cell already holds still calls SetField with the current
                ' value. Whatever SetField does with the old and new values applies even when
                ' nothing changes.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI2Column), value, Me.dt760_122.Tot_S1_CodI2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodI2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag overload reads the same current-version cell as the plain getter. Only
                ' the third argument differs.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI2Column), Me.dt760_122.Tot_S1_CodI2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodI4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI4Column), Me.dt760_122.Tot_S1_CodI4Column.ColumnName, False)
            End Get
            Set
                ' The setter passes the column name as a string next to the cell values, so
                ' SetField gets no reference to the DataColumn object itself.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI4Column), value, Me.dt760_122.Tot_S1_CodI4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodI4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI4Column), Me.dt760_122.Tot_S1_CodI4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodI5() As Long
            Get
                ' A value outside the Long range cannot arrive through this setter. Anything
                ' already stored in the cell is handed to GetFieldlong as an untyped object and
                ' converted there.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI5Column), Me.dt760_122.Tot_S1_CodI5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI5Column), value, Me.dt760_122.Tot_S1_CodI5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodI5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI5Column), Me.dt760_122.Tot_S1_CodI5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' I7 is handled exactly like the other codes. No pair depends on another, so pairs can be
        ''' reordered or removed one at a time, provided no caller still uses them.
        ''' </summary>
        Public Property Tot_S1_CodI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI7Column), Me.dt760_122.Tot_S1_CodI7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI7Column), value, Me.dt760_122.Tot_S1_CodI7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI7Column), Me.dt760_122.Tot_S1_CodI7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodI8() As Long
            Get
                ' Each call goes through the DataRow indexer, so it returns the current version of
                ' the value. Original or proposed versions are not reachable through these
                ' properties.
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI8Column), Me.dt760_122.Tot_S1_CodI8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI8Column), value, Me.dt760_122.Tot_S1_CodI8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodI8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI8Column), Me.dt760_122.Tot_S1_CodI8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' I9 closes the I-series. Its getter, setter and overload all point at Tot_S1_CodI9Column.
        ''' </summary>
        Public Property Tot_S1_CodI9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI9Column), Me.dt760_122.Tot_S1_CodI9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodI9Column), value, Me.dt760_122.Tot_S1_CodI9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodI9Column), Me.dt760_122.Tot_S1_CodI9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The L-series is contiguous, running from L1 to L7 with one pair per code.
        ''' </summary>
        Public Property Tot_S1_CodL1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL1Column), Me.dt760_122.Tot_S1_CodL1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL1Column), value, Me.dt760_122.Tot_S1_CodL1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodL1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL1Column), Me.dt760_122.Tot_S1_CodL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodL2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL2Column), Me.dt760_122.Tot_S1_CodL2Column.ColumnName, False)
            End Get
            Set
                ' As in every setter in this file, the current value is read through Me(column)
                ' before SetField is called. That read throws on a deleted row, so the assignment
                ' fails before SetField is reached.
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL2Column), value, Me.dt760_122.Tot_S1_CodL2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodL2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL2Column), Me.dt760_122.Tot_S1_CodL2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodL3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL3Column), Me.dt760_122.Tot_S1_CodL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL3Column), value, Me.dt760_122.Tot_S1_CodL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL3Column), Me.dt760_122.Tot_S1_CodL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The L4 pair uses the same column-name string both for reads and for writes, so a
        ''' mismatch between the table's column name and what GetFieldlong or SetField expects would
        ''' affect both directions.
        ''' </summary>
        Public Property Tot_S1_CodL4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL4Column), Me.dt760_122.Tot_S1_CodL4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL4Column), value, Me.dt760_122.Tot_S1_CodL4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodL4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL4Column), Me.dt760_122.Tot_S1_CodL4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodL5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL5Column), Me.dt760_122.Tot_S1_CodL5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL5Column), value, Me.dt760_122.Tot_S1_CodL5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodL5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL5Column), Me.dt760_122.Tot_S1_CodL5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The L6 getter passes False, which keeps plain reads of this column consistent with every
        ''' other plain getter in the row.
        ''' </summary>
        Public Property Tot_S1_CodL6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL6Column), Me.dt760_122.Tot_S1_CodL6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL6Column), value, Me.dt760_122.Tot_S1_CodL6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodL6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL6Column), Me.dt760_122.Tot_S1_CodL6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodL7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL7Column), Me.dt760_122.Tot_S1_CodL7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.Tot_S1_CodL7Column), value, Me.dt760_122.Tot_S1_CodL7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last flag-taking overload in this part of the row class. It differs from the
        ''' parameterless L7 getter only in forwarding the caller's flag instead of False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.Tot_S1_CodL7Column), Me.dt760_122.Tot_S1_CodL7Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
