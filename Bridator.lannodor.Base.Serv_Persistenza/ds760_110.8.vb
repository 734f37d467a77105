' Gives typed Long access to nineteen count columns of one row of the ds760_110 data set, through
' a row class nested in it and built on the framework's DataRowBase. Each accessor finds its
' DataColumn on the row's dt760_110 table, reads the cell through the row indexer, and hands the
' cell and the column name to the base methods GetFieldlong or SetField, so any conversion or
' checking happens there. The properties keep no state of their own; the row's cells are the only
' store, and this code needs no particular order of calls.
Imports System
Imports System.Data


Partial Public Class ds760_110
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_110Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each count below follows the same pattern: a read/write property that reads with the
        ''' flag False, and a read-only overload that takes the flag. All the accessors of one count
        ''' name one column. A new count needs both properties, each bound to bridator own column in
        ''' every call.
        ''' </summary>
        Public Property NumCapiN17() As Long
            Get
                ' The column is named twice in each call: once to fetch the cell and once for bridator
                ' name. Both must refer to the same column, or the value comes from one column
                ' while the name passed along belongs to another.
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN17Column), Me.dt760_110.NumCapiN17Column.ColumnName, false)
            End Get
            Set
                ' The setter passes the cell's present value as the first argument, not the
                ' column, then the new value, then the column name. The name is third here but
                ' second in the getter, so copying one call into the other means reordering the
                ' arguments.
                Me.SetField(Me(Me.dt760_110.NumCapiN17Column), value, Me.dt760_110.NumCapiN17Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB tells the two NumCapiN17 forms apart by their parameter lists: row.NumCapiN17 picks
        ''' the read/write form, and row.NumCapiN17(True) picks this one. Because this form is
        ''' ReadOnly, a line such as row.NumCapiN17(True) = 5 does not compile, so writes go through
        ''' the parameterless form.
        ''' </summary>
        Public ReadOnly Property NumCapiN17(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed on unchanged, so NumCapiN17(False) makes the same call as
                ' the parameterless getter and returns the same number. What True changes is
                ' decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN17Column), Me.dt760_110.NumCapiN17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Counts come in pairs, a plain one and an N one, except NumCapiN17, which stands alone in
        ''' this class. The pairs are listed 40, 18, 41, 19, 42, 20, 43, 21, 44 rather than in
        ''' numeric order, so find a count by bridator name, not by bridator position.
        ''' </summary>
        Public Property NumCapi40() As Long
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn. It reads the current
                ' version of the cell and gives DBNull.Value for a null cell. It throws if the row
                ' has been deleted, and it also throws if the column belongs to another table, so
                ' the columns reached through dt760_110 must be those of this row's table.
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi40Column), Me.dt760_110.NumCapi40Column.ColumnName, false)
            End Get
            Set
                ' Nothing is cached in the row class; each read goes back to the cell. A read
                ' after this setter therefore returns whatever SetField left in the cell, passed
                ' once more through GetFieldlong.
                Me.SetField(Me(Me.dt760_110.NumCapi40Column), value, Me.dt760_110.NumCapi40Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The name argument comes from the column's ColumnName property on each call rather than
        ''' from fixed text. If the column is renamed on the table, the name passed along follows
        ''' it, while the property names stay as they are.
        ''' </summary>
        Public ReadOnly Property NumCapi40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi40Column), Me.dt760_110.NumCapi40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumCapi40 and NumCapiN40 are bound to two different columns. Nothing in this class links
        ''' them, so setting one leaves the other untouched.
        ''' </summary>
        Public Property NumCapiN40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN40Column), Me.dt760_110.NumCapiN40Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN40Column), value, Me.dt760_110.NumCapiN40Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As in every flag overload here, the Boolean argument is the only difference from the
        ''' getter above it, which passes the literal false. VB keywords ignore case, so false and
        ''' False are the same value.
        ''' </summary>
        Public ReadOnly Property NumCapiN40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN40Column), Me.dt760_110.NumCapiN40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi18Column), Me.dt760_110.NumCapi18Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi18Column), value, Me.dt760_110.NumCapi18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi18Column), Me.dt760_110.NumCapi18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A Long is 64-bit, from -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807, and the
        ''' property type fixes what callers receive from GetFieldlong.
        ''' </summary>
        Public Property NumCapiN18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN18Column), Me.dt760_110.NumCapiN18Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN18Column), value, Me.dt760_110.NumCapiN18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN18Column), Me.dt760_110.NumCapiN18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi41Column), Me.dt760_110.NumCapi41Column.ColumnName, false)
            End Get
            Set
                ' A Set block with no parameter list gets the new value as the implicit parameter
                ' value, typed Long like the property. An Integer assigned by a caller widens to
                ' Long before SetField sees it.
                Me.SetField(Me(Me.dt760_110.NumCapi41Column), value, Me.dt760_110.NumCapi41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi41Column), Me.dt760_110.NumCapi41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN41Column), Me.dt760_110.NumCapiN41Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN41Column), value, Me.dt760_110.NumCapiN41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN41Column), Me.dt760_110.NumCapiN41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi19Column), Me.dt760_110.NumCapi19Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi19Column), value, Me.dt760_110.NumCapi19Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' To add a count, the table first needs a matching column property. Each accessor reaches
        ''' its column only through dt760_110, so a property that names a column the table lacks
        ''' does not compile.
        ''' </summary>
        Public ReadOnly Property NumCapi19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi19Column), Me.dt760_110.NumCapi19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN19Column), Me.dt760_110.NumCapiN19Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN19Column), value, Me.dt760_110.NumCapiN19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN19(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN19Column), Me.dt760_110.NumCapiN19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi42Column), Me.dt760_110.NumCapi42Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi42Column), value, Me.dt760_110.NumCapi42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi42Column), Me.dt760_110.NumCapi42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN42Column), Me.dt760_110.NumCapiN42Column.ColumnName, false)
            End Get
            Set
                ' VB overloads cannot differ by ReadOnly alone. The read-only form must keep its
                ' Boolean parameter, or it clashes with the parameterless read/write property of
                ' the same name.
                Me.SetField(Me(Me.dt760_110.NumCapiN42Column), value, Me.dt760_110.NumCapiN42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN42Column), Me.dt760_110.NumCapiN42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi20Column), Me.dt760_110.NumCapi20Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi20Column), value, Me.dt760_110.NumCapi20Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Worked count: NumCapiN17 plus nine plain and N pairs (40 to 44, and 18 to 21) gives 19
        ''' columns. With two properties per column, the row exposes 38 accessors, 19 of them
        ''' writable.
        ''' </summary>
        Public ReadOnly Property NumCapi20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi20Column), Me.dt760_110.NumCapi20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN20Column), Me.dt760_110.NumCapiN20Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN20Column), value, Me.dt760_110.NumCapiN20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN20Column), Me.dt760_110.NumCapiN20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi43Column), Me.dt760_110.NumCapi43Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi43Column), value, Me.dt760_110.NumCapi43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi43Column), Me.dt760_110.NumCapi43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN43Column), Me.dt760_110.NumCapiN43Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN43Column), value, Me.dt760_110.NumCapiN43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN43(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN43Column), Me.dt760_110.NumCapiN43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi21Column), Me.dt760_110.NumCapi21Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi21Column), value, Me.dt760_110.NumCapi21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi21Column), Me.dt760_110.NumCapi21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN21Column), Me.dt760_110.NumCapiN21Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN21Column), value, Me.dt760_110.NumCapiN21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN21(ByVal bolNegative As Boolean) As Long
            Get
                ' The DataColumn objects reached through dt760_110 are shared by all rows of the
                ' table, while each row holds its own cell. Reading NumCapiN21 in a loop over rows
                ' therefore returns each row's own value.
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN21Column), Me.dt760_110.NumCapiN21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapi44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi44Column), Me.dt760_110.NumCapi44Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapi44Column), value, Me.dt760_110.NumCapi44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapi44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapi44Column), Me.dt760_110.NumCapi44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumCapiN44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN44Column), Me.dt760_110.NumCapiN44Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.NumCapiN44Column), value, Me.dt760_110.NumCapiN44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumCapiN44(ByVal bolNegative As Boolean) As Long
            Get
                ' No accessor in this class catches errors. Any exception that the indexer or
                ' GetFieldlong raises for this cell or flag reaches the caller as it is.
                Return Me.GetFieldlong(Me(Me.dt760_110.NumCapiN44Column), Me.dt760_110.NumCapiN44Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
