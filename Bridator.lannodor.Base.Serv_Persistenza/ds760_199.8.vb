' Gives typed Long access to a block of row cells named S02 to S06, each with columns c1 to c4, on
' top of the framework's DataSetBase and DataRowBase. Each cell has a read/write property. Its
' getter reads the raw cell through the row indexer, using the column object from dt760_199, and
' passes that value, the column's name and a Boolean flag to GetFieldlong. Its setter passes the
' cell's current value, the new value and the column name to SetField. A read-only overload lets
' the caller choose the flag. The row class keeps no fields of its own, so every read and write
' goes straight to the underlying cell.
Partial Public Class ds760_199
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The read/write form of each cell always sends False as the third argument, so this form
        ''' can never ask GetFieldlong for the other mode.
        ''' </summary>
        Public Property S02_c1() As Long
            Get
                ' The same column object supplies both the cell and bridator name, so the helper always
                ' gets a matching pair. Passing False makes this getter the same as calling the
                ' overload with False.
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c1Column), Me.dt760_199.S02_c1Column.ColumnName, False)
            End Get
            Set
                ' The indexer reads the cell's current value before the call, so SetField receives
                ' the old value, the new value and the name together in one call. Taking the name
                ' from the same column object as the indexer keeps the three arguments describing
                ' one cell.
                Me.SetField(Me(Me.dt760_199.S02_c1Column), value, Me.dt760_199.S02_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this overload apart from the parameterless property only by bridator Boolean
        ''' argument, so callers write S02_c1(True) to read with negatives allowed. It has no
        ''' setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property S02_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the parameterless getter above; the column
                ' object and the name are the same references, so both forms read the same cell.
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c1Column), Me.dt760_199.S02_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S02_c2 to S02_c4 follow the S02_c1 layout. Each cell needs three members changed
        ''' together: the getter, the setter and the Boolean overload. Copying one and forgetting to
        ''' retarget a Column reference compiles silently but reads or writes a neighbouring cell.
        ''' </summary>
        Public Property S02_c2() As Long
            Get
                ' A read such as row.S02_c2 takes the cell through the row indexer and converts it
                ' only inside GetFieldlong; no conversion happens in this class.
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c2Column), Me.dt760_199.S02_c2Column.ColumnName, False)
            End Get
            Set
                ' Assigning row.S02_c2 = 15 sends the current S02_c2 cell, the value 15 and
                ' S02_c2Column's ColumnName to SetField. No range or sign check happens here
                ' before that call.
                Me.SetField(Me(Me.dt760_199.S02_c2Column), value, Me.dt760_199.S02_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this overload whenever an argument is written, so row.S02_c2(True)
        ''' comes here and row.S02_c2 goes to the property above.
        ''' </summary>
        Public ReadOnly Property S02_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c2Column), Me.dt760_199.S02_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S02_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c3Column), Me.dt760_199.S02_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S02_c3Column), value, Me.dt760_199.S02_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S02_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c3Column), Me.dt760_199.S02_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S02_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c4Column), Me.dt760_199.S02_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S02_c4Column), value, Me.dt760_199.S02_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S02_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S02_c4Column), Me.dt760_199.S02_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S03 group repeats the S02 layout. Each property name is matched to its column only
        ''' by the Column member written inside it, and nothing checks that the two agree.
        ''' </summary>
        Public Property S03_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c1Column), Me.dt760_199.S03_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S03_c1Column), value, Me.dt760_199.S03_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S03_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c1Column), Me.dt760_199.S03_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Keep the getter, the setter and the overload of S03_c2 pointing at S03_c2Column; the
        ''' ColumnName argument is read from that same object on every call, never cached.
        ''' </summary>
        Public Property S03_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c2Column), Me.dt760_199.S03_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S03_c2Column), value, Me.dt760_199.S03_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S03_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c2Column), Me.dt760_199.S03_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S03_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c3Column), Me.dt760_199.S03_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S03_c3Column), value, Me.dt760_199.S03_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S03_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c3Column), Me.dt760_199.S03_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S03_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c4Column), Me.dt760_199.S03_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S03_c4Column), value, Me.dt760_199.S03_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S03_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S03_c4Column), Me.dt760_199.S03_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S04 follows the same layout. Each getter and setter names bridator column twice, and both
        ''' references must be to the same column.
        ''' </summary>
        Public Property S04_c1() As Long
            Get
                ' Like every getter here, this one rereads the cell on each access, so a value
                ' changed through SetField shows up on the next read without any refresh step.
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c1Column), Me.dt760_199.S04_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S04_c1Column), value, Me.dt760_199.S04_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S04_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c1Column), Me.dt760_199.S04_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For S04_c2, row.S04_c2(False) and row.S04_c2 send identical arguments to GetFieldlong,
        ''' so code can pass a stored flag without branching between the two forms.
        ''' </summary>
        Public Property S04_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c2Column), Me.dt760_199.S04_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S04_c2Column), value, Me.dt760_199.S04_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S04_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c2Column), Me.dt760_199.S04_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S04_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c3Column), Me.dt760_199.S04_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S04_c3Column), value, Me.dt760_199.S04_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S04_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c3Column), Me.dt760_199.S04_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S04_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c4Column), Me.dt760_199.S04_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S04_c4Column), value, Me.dt760_199.S04_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S04_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S04_c4Column), Me.dt760_199.S04_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S05 group keeps the four-column pattern; adding a c5 column would mean a new pair of
        ''' properties here plus a matching column member on dt760_199.
        ''' </summary>
        Public Property S05_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c1Column), Me.dt760_199.S05_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S05_c1Column), value, Me.dt760_199.S05_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S05_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c1Column), Me.dt760_199.S05_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S05_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c2Column), Me.dt760_199.S05_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S05_c2Column), value, Me.dt760_199.S05_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S05_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c2Column), Me.dt760_199.S05_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This setter, like the others, hands the value to SetField unchanged as a Long; any
        ''' narrowing to the column's storage type happens beyond this class.
        ''' </summary>
        Public Property S05_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c3Column), Me.dt760_199.S05_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S05_c3Column), value, Me.dt760_199.S05_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S05_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c3Column), Me.dt760_199.S05_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S05_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c4Column), Me.dt760_199.S05_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S05_c4Column), value, Me.dt760_199.S05_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S05_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S05_c4Column), Me.dt760_199.S05_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S06 group uses the same calls. Its getters depend on dt760_199 being reachable from
        ''' this row, as every member of the class does.
        ''' </summary>
        Public Property S06_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c1Column), Me.dt760_199.S06_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S06_c1Column), value, Me.dt760_199.S06_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S06_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c1Column), Me.dt760_199.S06_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S06_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c2Column), Me.dt760_199.S06_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S06_c2Column), value, Me.dt760_199.S06_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S06_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c2Column), Me.dt760_199.S06_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with the other cells, the getter for S06_c3 and its Boolean overload differ only in
        ''' where the flag comes from, fixed False here or the caller's value below.
        ''' </summary>
        Public Property S06_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c3Column), Me.dt760_199.S06_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_199.S06_c3Column), value, Me.dt760_199.S06_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need S06_c3 with the flag set must come through this overload, because the
        ''' parameterless getter above always sends False.
        ''' </summary>
        Public ReadOnly Property S06_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c3Column), Me.dt760_199.S06_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the cells before it, S06_c4 has only this parameterless form, so every read of it
        ''' sends False to GetFieldlong and there is no row.S06_c4(True) call.
        ''' </summary>
        Public Property S06_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S06_c4Column), Me.dt760_199.S06_c4Column.ColumnName, False)
            End Get
            Set
                ' Writes to S06_c4 work the same as the other setters: the current cell, the new
                ' value and S06_c4Column's name go to SetField in one call.
                Me.SetField(Me(Me.dt760_199.S06_c4Column), value, Me.dt760_199.S06_c4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
