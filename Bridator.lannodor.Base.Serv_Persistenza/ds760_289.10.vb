Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_289
    Inherits DataSetBase
    
    Public Partial Class _760_289Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Nazc8 is declared here only in this read-only signed form. bolNegative goes straight to
        ''' GetFieldlong, which decides what the flag does to the result. There is no setter, so the
        ''' flag never affects what is stored.
        ''' </summary>
        Public ReadOnly Property NE17_EccImpNazc8(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer, so a column holding no value reaches
                ' GetFieldlong as DBNull.Value rather than Nothing.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc8Column), Me.dt760_289.NE17_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the plain read/write form of the Nazc9 amount. Bridator getter fixes the flag to
        ''' False, so reading it gives the same result as NE17_EccImpNazc9(False).
        ''' </summary>
        Public Property NE17_EccImpNazc9() As Long
            Get
                ' The literal False is all that sets this getter apart from the overload below. A
                ' plain read such as x = row.NE17_EccImpNazc9 resolves here because Visual Basic
                ' picks the overload with no parameters when no argument is given.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc9Column), Me.dt760_289.NE17_EccImpNazc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField gets the cell's current content, not the column object. It learns which
                ' column is meant only through ColumnName.
                Me.SetField(Me(Me.dt760_289.NE17_EccImpNazc9Column), value, Me.dt760_289.NE17_EccImpNazc9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This reads the same column as the parameterless Nazc9 property. The two differ only in
        ''' the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NE17_EccImpNazc9(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling this with False passes the same three arguments as the parameterless
                ' getter above. So NE17_EccImpNazc9(False) and NE17_EccImpNazc9 get the same
                ' result from GetFieldlong for the same row state.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE17_EccImpNazc9Column), Me.dt760_289.NE17_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The NE18 amounts Estc1 to Estc9 all follow this pattern. Each has a read/write property
        ''' with the flag fixed to False, and a read-only overload that passes the caller's flag.
        ''' </summary>
        Public Property NE18_EccImpEstc1() As Long
            Get
                ' The cell and the column name must come from the same ...Column property. When
                ' copying an accessor for a new column, change both references together. Otherwise
                ' the value is read from one column while another column's name is passed.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc1Column), Me.dt760_289.NE18_EccImpEstc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write path takes no sign flag, so what SetField stores never depends on
                ' bolNegative.
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc1Column), value, Me.dt760_289.NE18_EccImpEstc1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic lets a property be overloaded on its parameter list, so this read-only form
        ''' sits beside the settable one of the same name. An assignment to NE18_EccImpEstc1(True)
        ''' does not compile because this overload has no Set.
        ''' </summary>
        Public ReadOnly Property NE18_EccImpEstc1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(...) reads the row's default version. On a row whose RowState is Deleted,
                ' that read throws before GetFieldlong is called, so neither Estc1 overload can
                ' read a deleted row.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc1Column), Me.dt760_289.NE18_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Only this parameterless form has a setter, so a write to the Estc2 column through this
        ''' class goes through the Set block below.
        ''' </summary>
        Public Property NE18_EccImpEstc2() As Long
            Get
                ' The column object is fetched through Me.dt760_289 on every read and is not held
                ' in the row. Both the cell lookup and ColumnName therefore reflect that column
                ' object at the time of the call.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc2Column), Me.dt760_289.NE18_EccImpEstc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value and value name the same parameter because Visual Basic identifiers are
                ' case-insensitive. Me(...) reads the old cell before SetField runs, so on a
                ' Deleted row this line throws before SetField is called.
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc2Column), value, Me.dt760_289.NE18_EccImpEstc2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that holds the sign flag in a variable can pass it straight through here. It
        ''' does not need to choose between this overload and the parameterless one, since both read
        ''' the Estc2 column.
        ''' </summary>
        Public ReadOnly Property NE18_EccImpEstc2(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed on unchanged and the property does no arithmetic of its own.
                ' Any difference between NE18_EccImpEstc2(True) and NE18_EccImpEstc2 comes
                ' entirely from GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc2Column), Me.dt760_289.NE18_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Estc3 has the same shape as Estc2. Only the column reference differs, and it appears
        ''' four times across the getter and setter.
        ''' </summary>
        Public Property NE18_EccImpEstc3() As Long
            Get
                ' The Long from GetFieldlong is returned without any conversion step, so this
                ' property does not narrow, widen or round the value itself.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc3Column), Me.dt760_289.NE18_EccImpEstc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' ColumnName is read from the column object, not written as a string literal. If
                ' the DataColumn is renamed, the name passed to SetField still matches the cell
                ' being written.
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc3Column), value, Me.dt760_289.NE18_EccImpEstc3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc3(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload does not inspect bolNegative itself. Check GetFieldlong to see what
                ' True changes before relying on it.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc3Column), Me.dt760_289.NE18_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE18_EccImpEstc4() As Long
            Get
                ' When the cell holds DBNull.Value, this returns whatever GetFieldlong gives for
                ' that input. The property supplies no default of its own.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc4Column), Me.dt760_289.NE18_EccImpEstc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc4Column), value, Me.dt760_289.NE18_EccImpEstc4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc4(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading through the DataRow indexer does not change RowState, so calling either
                ' Estc4 overload leaves the row's state as it was.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc4Column), Me.dt760_289.NE18_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE18_EccImpEstc5() As Long
            Get
                ' The getter and setter of each pair must name the same column. Otherwise a value
                ' written through one property would be read back from a different cell.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc5Column), Me.dt760_289.NE18_EccImpEstc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Keep SetField's arguments in the order used by every setter here: current cell,
                ' new value, column name.
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc5Column), value, Me.dt760_289.NE18_EccImpEstc5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc5(ByVal bolNegative As Boolean) As Long
            Get
                ' Estc5's signed read is separate from its setter. Reading with True never feeds
                ' back into the stored cell.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc5Column), Me.dt760_289.NE18_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE18_EccImpEstc6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc6Column), Me.dt760_289.NE18_EccImpEstc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The stored Long is the caller's value as assigned. No sign handling happens on
                ' the way in, whatever flag later reads use.
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc6Column), value, Me.dt760_289.NE18_EccImpEstc6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc6(ByVal bolNegative As Boolean) As Long
            Get
                ' Like the other signed reads, this depends on Me.dt760_289 being set. The row
                ' cannot reach its column objects without it.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc6Column), Me.dt760_289.NE18_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE18_EccImpEstc7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc7Column), Me.dt760_289.NE18_EccImpEstc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc7Column), value, Me.dt760_289.NE18_EccImpEstc7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc7(ByVal bolNegative As Boolean) As Long
            Get
                ' Estc7 differs from Estc1 only in the column it names. A change to how the flag
                ' is handled belongs in GetFieldlong, which every getter in this class calls.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc7Column), Me.dt760_289.NE18_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE18_EccImpEstc8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc8Column), Me.dt760_289.NE18_EccImpEstc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc8Column), value, Me.dt760_289.NE18_EccImpEstc8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc8(ByVal bolNegative As Boolean) As Long
            Get
                ' Estc8(False) and Estc8 with no argument reach GetFieldlong with identical
                ' arguments, just as for the other NE18 pairs.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc8Column), Me.dt760_289.NE18_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE18_EccImpEstc9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc9Column), Me.dt760_289.NE18_EccImpEstc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE18_EccImpEstc9Column), value, Me.dt760_289.NE18_EccImpEstc9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE18_EccImpEstc9(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last NE18 signed read. The NE19 group that follows keeps the same
                ' pair structure.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE18_EccImpEstc9Column), Me.dt760_289.NE18_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The NE19 amounts ImpNazResc2 to ImpNazResc9 use the same pattern. Within each pair the
        ''' overload is chosen by argument count: NE19_ImpNazResc2 with no argument is the settable
        ''' form, and NE19_ImpNazResc2(True) is the signed read.
        ''' </summary>
        Public Property NE19_ImpNazResc2() As Long
            Get
                ' NE19 reads use the same GetFieldlong call shape, so the DBNull and deleted-row
                ' behaviour described for the NE18 accessors applies here too.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc2Column), Me.dt760_289.NE19_ImpNazResc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write reads the current ImpNazResc2 cell before calling SetField, so an
                ' exception from the indexer stops the assignment before SetField is called.
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc2Column), value, Me.dt760_289.NE19_ImpNazResc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc2Column), Me.dt760_289.NE19_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE19_ImpNazResc3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc3Column), Me.dt760_289.NE19_ImpNazResc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc3Column), value, Me.dt760_289.NE19_ImpNazResc3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc3(ByVal bolNegative As Boolean) As Long
            Get
                ' ImpNazResc3 is a separate column from ImpNazResc2. Each signed overload reads
                ' only its own cell, so no NE19 amount is derived from another here.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc3Column), Me.dt760_289.NE19_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE19_ImpNazResc4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc4Column), Me.dt760_289.NE19_ImpNazResc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc4Column), value, Me.dt760_289.NE19_ImpNazResc4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc4Column), Me.dt760_289.NE19_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE19_ImpNazResc5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc5Column), Me.dt760_289.NE19_ImpNazResc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc5Column), value, Me.dt760_289.NE19_ImpNazResc5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc5(ByVal bolNegative As Boolean) As Long
            Get
                ' The property is ReadOnly and takes an argument, so it is called like a method,
                ' for example row.NE19_ImpNazResc5(flag), never assigned to.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc5Column), Me.dt760_289.NE19_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE19_ImpNazResc6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc6Column), Me.dt760_289.NE19_ImpNazResc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc6Column), value, Me.dt760_289.NE19_ImpNazResc6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc6Column), Me.dt760_289.NE19_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE19_ImpNazResc7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc7Column), Me.dt760_289.NE19_ImpNazResc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc7Column), value, Me.dt760_289.NE19_ImpNazResc7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc7(ByVal bolNegative As Boolean) As Long
            Get
                ' ImpNazResc7 repeats the pattern exactly. When adding columns, copy one full pair
                ' and change every column reference in it.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc7Column), Me.dt760_289.NE19_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE19_ImpNazResc8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc8Column), Me.dt760_289.NE19_ImpNazResc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc8Column), value, Me.dt760_289.NE19_ImpNazResc8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE19_ImpNazResc8(ByVal bolNegative As Boolean) As Long
            Get
                ' ImpNazResc8 is the last NE19 amount here with a signed overload that forwards
                ' the caller's flag.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc8Column), Me.dt760_289.NE19_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpNazResc9 is declared here only in bridator read/write form, without the bolNegative
        ''' overload the other NE19 amounts have.
        ''' </summary>
        Public Property NE19_ImpNazResc9() As Long
            Get
                ' No overload of ImpNazResc9 in this class takes a flag, so every read of it
                ' through this class passes False to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_289.NE19_ImpNazResc9Column), Me.dt760_289.NE19_ImpNazResc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The assigned Long is handed to SetField together with the cell's current content
                ' and the ImpNazResc9 column name, in the same order as the other setters.
                Me.SetField(Me(Me.dt760_289.NE19_ImpNazResc9Column), value, Me.dt760_289.NE19_ImpNazResc9Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
