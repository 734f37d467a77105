Imports System.Data.Common

Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The same get and set pattern repeats for each code column below, and each property needs
        ''' a matching column on the table. Callers can write Tot_S1_Cod48 with no argument or
        ''' Tot_S1_Cod48(True). Because bolNegative is Optional, bridator default of False is compiled
        ''' into each calling site, so a change to that default takes effect only once the callers
        ''' are rebuilt.
        ''' </summary>
        Public Property Tot_S1_Cod48(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The flag is handed to GetFieldlong together with the current cell value and the
                ' column name, and the getter does nothing else with it. Any sign handling depends
                ' on GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod48Column), Me.dt760_140.Tot_S1_Cod48Column.ColumnName, bolNegative)
            End Get
            Set
                ' The setter never uses bolNegative, so assigning Tot_S1_Cod48(True) = 5 passes 5
                ' unchanged. A value that was read with True and then written back goes into the
                ' field exactly as it was read.
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod48Column), value, Me.dt760_140.Tot_S1_Cod48Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Tot_S1_Cod49 and every later property repeat the shape of Tot_S1_Cod48 and differ only
        ''' in the column taken from dt760_140, so adding a code means copying one block and
        ''' changing each Column reference in both accessors.
        ''' </summary>
        Public Property Tot_S1_Cod49(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The column name is read from ColumnName at run time rather than written as text,
                ' so renaming the column in the table definition carries through here without
                ' editing this line.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod49Column), Me.dt760_140.Tot_S1_Cod49Column.ColumnName, bolNegative)
            End Get
            Set
                ' Visual Basic evaluates arguments left to right, so the current cell is read
                ' before the new value is passed, and SetField receives the old cell, the new Long
                ' and the column name in that order.
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod49Column), value, Me.dt760_140.Tot_S1_Cod49Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod50(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' For example, row.Tot_S1_Cod50 calls GetFieldlong(cell, name, False) and
                ' row.Tot_S1_Cod50(True) calls GetFieldlong(cell, name, True), with the same cell
                ' and name in both calls.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod50Column), Me.dt760_140.Tot_S1_Cod50Column.ColumnName, bolNegative)
            End Get
            Set
                ' The property is typed Long, so an Integer assigned here widens without loss
                ' before SetField receives it, and any conversion to the column's own data type is
                ' left to SetField.
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod50Column), value, Me.dt760_140.Tot_S1_Cod50Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod51(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The getter does not test the cell for DBNull or Nothing itself, so whatever
                ' GetFieldlong returns for an empty cell is what callers of this property see.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod51Column), Me.dt760_140.Tot_S1_Cod51Column.ColumnName, bolNegative)
            End Get
            Set
                ' Nothing here checks value, so zero, negative numbers and Long.MaxValue all pass
                ' straight to SetField, and any limit on them has to be applied there.
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod51Column), value, Me.dt760_140.Tot_S1_Cod51Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod53(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Every accessor reaches its column through Me.dt760_140, so if that member is
                ' Nothing the access fails with a NullReferenceException before GetFieldlong is
                ' called.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod53Column), Me.dt760_140.Tot_S1_Cod53Column.ColumnName, bolNegative)
            End Get
            Set
                ' Because the old cell is read first as an argument, an exception while reading it
                ' stops the write before SetField runs.
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod53Column), value, Me.dt760_140.Tot_S1_Cod53Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod54(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The order of these properties in the class has no effect on the column order in
                ' the table, which is fixed where dt760_140 defines its columns.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod54Column), Me.dt760_140.Tot_S1_Cod54Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod54Column), value, Me.dt760_140.Tot_S1_Cod54Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod55(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The indexer call names no row version, so the value read is whichever one the
                ' row's default indexer returns.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod55Column), Me.dt760_140.Tot_S1_Cod55Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod55Column), value, Me.dt760_140.Tot_S1_Cod55Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod57(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Nothing is cached in the row, so reading row.Tot_S1_Cod57 twice does two
                ' separate cell reads, and a value set between them shows in the second read.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod57Column), Me.dt760_140.Tot_S1_Cod57Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod57Column), value, Me.dt760_140.Tot_S1_Cod57Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod58(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod58Column), Me.dt760_140.Tot_S1_Cod58Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod58Column), value, Me.dt760_140.Tot_S1_Cod58Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod59(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Tot_S1_Cod59 reads only its own column, and no property here derives one code
                ' from another, so any total across codes must be summed by the caller.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod59Column), Me.dt760_140.Tot_S1_Cod59Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod59Column), value, Me.dt760_140.Tot_S1_Cod59Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod60(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod60Column), Me.dt760_140.Tot_S1_Cod60Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod60Column), value, Me.dt760_140.Tot_S1_Cod60Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod62(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The Tot_S1_Cod62 column object must come from the table this row belongs to,
                ' because the indexer resolves the cell through that column.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod62Column), Me.dt760_140.Tot_S1_Cod62Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod62Column), value, Me.dt760_140.Tot_S1_Cod62Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod63(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod63Column), Me.dt760_140.Tot_S1_Cod63Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod63Column), value, Me.dt760_140.Tot_S1_Cod63Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod69(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Tot_S1_Cod69 follows Tot_S1_Cod63 directly, so callers that build property names
                ' from a running code number will not find a property for every number in between.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod69Column), Me.dt760_140.Tot_S1_Cod69Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod69Column), value, Me.dt760_140.Tot_S1_Cod69Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod70(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod70Column), Me.dt760_140.Tot_S1_Cod70Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod70Column), value, Me.dt760_140.Tot_S1_Cod70Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod71(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Reading only passes three values to GetFieldlong and returns its Long, and
                ' nothing in the getter writes the cell.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod71Column), Me.dt760_140.Tot_S1_Cod71Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod71Column), value, Me.dt760_140.Tot_S1_Cod71Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod72(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod72Column), Me.dt760_140.Tot_S1_Cod72Column.ColumnName, bolNegative)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod72Column), value, Me.dt760_140.Tot_S1_Cod72Column.ColumnName)
            End Set
        End Property
        
        Public Property Tot_S1_Cod73(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Tot_S1_Cod73 ends this block, and any code added after it needs both a property
                ' here and a matching column on dt760_140, since each accessor reaches its cell
                ' through that column.
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_Cod73Column), Me.dt760_140.Tot_S1_Cod73Column.ColumnName, bolNegative)
            End Get
            Set
                ' Nothing in this setter catches errors, so any exception from reading the cell or
                ' from SetField goes straight back to the code that assigned the property.
                Me.SetField(Me(Me.dt760_140.Tot_S1_Cod73Column), value, Me.dt760_140.Tot_S1_Cod73Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
