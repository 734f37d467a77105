' Exposes eighteen Long columns of the _760_172 table (one B column, nine C and eight D) as typed
' properties of the nested row class of ds760_172. Each column gets two members with the same
' name: a parameterless read/write property and a read-only overload that takes bolNegative.
' Getters read the cell through the row's default property, using the column object held by
' dt760_172, and pass that value, the column name and a flag to GetFieldlong. Setters pass the
' current cell value, the new value and the name to SetField. No other state is kept here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_172
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_172Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodB9'.
        '''</summary>
        Public Property Tot_S1_CodB9() As Long
            Get
                ' The parameterless getter always passes False as the flag, so row.Tot_S1_CodB9
                ' and row.Tot_S1_CodB9(False) make identical calls. Any conversion the raw cell
                ' value needs is left to GetFieldlong and, with Option Strict Off, to the implicit
                ' conversion of its result to Long.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB9Column), Me.dt760_172.Tot_S1_CodB9Column.ColumnName, False)
            End Get
            Set
                ' The setter never writes the cell directly. It reads the value now in the cell
                ' first, because VB evaluates arguments left to right. It then hands that value,
                ' the new Long and the column name to SetField, so any comparison with the old
                ' value or any change notification happens there.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodB9Column), value, Me.dt760_172.Tot_S1_CodB9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB chooses between the two same-named members by their arguments. row.Tot_S1_CodB9 = 7
        ''' goes to the read/write form above, while row.Tot_S1_CodB9(True) reads through this
        ''' overload. Assigning to row.Tot_S1_CodB9(True) does not compile, since this form has no
        ''' setter.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodB9(bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed through unchanged. Bridator effect on the returned Long is
                ' decided only by GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodB9Column), Me.dt760_172.Tot_S1_CodB9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC1'.
        '''</summary>
        Public Property Tot_S1_CodC1() As Long
            Get
                ' The C group starts here and repeats the B9 shape exactly, differing only in
                ' which column accessor of dt760_172 is used. Adding a column means copying both
                ' members and renaming every column reference in the getter, the setter and the
                ' overload alike.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC1Column), Me.dt760_172.Tot_S1_CodC1Column.ColumnName, False)
            End Get
            Set
                ' With Option Strict Off, late-bound calls and implicit narrowing compile. A
                ' mismatch between the Object read from the cell and the parameter types of
                ' SetField or GetFieldlong would therefore surface only at run time, not when this
                ' class is built.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC1Column), value, Me.dt760_172.Tot_S1_CodC1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For any cell, Tot_S1_CodC1(False) returns the same Long as the parameterless
        ''' Tot_S1_CodC1, because both make the same GetFieldlong call. Only True changes the
        ''' arguments passed.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodC1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC1Column), Me.dt760_172.Tot_S1_CodC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC2'.
        '''</summary>
        Public Property Tot_S1_CodC2() As Long
            Get
                ' The name passed to GetFieldlong is the column's ColumnName rather than a string
                ' literal. Renaming the column in the table definition therefore keeps this
                ' argument in step with no edit here.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC2Column), Me.dt760_172.Tot_S1_CodC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC2Column), value, Me.dt760_172.Tot_S1_CodC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC2Column), Me.dt760_172.Tot_S1_CodC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC3'.
        '''</summary>
        Public Property Tot_S1_CodC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC3Column), Me.dt760_172.Tot_S1_CodC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC3Column), value, Me.dt760_172.Tot_S1_CodC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC3Column), Me.dt760_172.Tot_S1_CodC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC4'.
        '''</summary>
        Public Property Tot_S1_CodC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC4Column), Me.dt760_172.Tot_S1_CodC4Column.ColumnName, False)
            End Get
            Set
                ' Because value is typed Long, a caller's number is converted before SetField sees
                ' it. An Integer 42 widens to 42, and with Option Strict Off a Double 3.6 is
                ' narrowed implicitly to 4 and 2.5 to 2, since VB rounds half to even. A value
                ' outside the Long range throws an OverflowException at that conversion, before
                ' SetField runs.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC4Column), value, Me.dt760_172.Tot_S1_CodC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC4Column), Me.dt760_172.Tot_S1_CodC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC5'.
        '''</summary>
        Public Property Tot_S1_CodC5() As Long
            Get
                ' The cell is addressed by the column object taken from dt760_172 rather than by
                ' its name string. This keeps the indexer and the name argument tied to the same
                ' column instance.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC5Column), Me.dt760_172.Tot_S1_CodC5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC5Column), value, Me.dt760_172.Tot_S1_CodC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC5Column), Me.dt760_172.Tot_S1_CodC5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC6'.
        '''</summary>
        Public Property Tot_S1_CodC6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC6Column), Me.dt760_172.Tot_S1_CodC6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC6Column), value, Me.dt760_172.Tot_S1_CodC6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC6Column), Me.dt760_172.Tot_S1_CodC6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC7'.
        '''</summary>
        Public Property Tot_S1_CodC7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC7Column), Me.dt760_172.Tot_S1_CodC7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC7Column), value, Me.dt760_172.Tot_S1_CodC7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC7Column), Me.dt760_172.Tot_S1_CodC7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC8'.
        '''</summary>
        Public Property Tot_S1_CodC8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC8Column), Me.dt760_172.Tot_S1_CodC8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC8Column), value, Me.dt760_172.Tot_S1_CodC8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC8(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC8Column), Me.dt760_172.Tot_S1_CodC8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodC9'.
        '''</summary>
        Public Property Tot_S1_CodC9() As Long
            Get
                ' The C group runs from C1 to C9 without gaps and ends here. The D group that
                ' follows stops at D8, and the B group has only B9.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC9Column), Me.dt760_172.Tot_S1_CodC9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodC9Column), value, Me.dt760_172.Tot_S1_CodC9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC9(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodC9Column), Me.dt760_172.Tot_S1_CodC9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD1'.
        '''</summary>
        Public Property Tot_S1_CodD1() As Long
            Get
                ' The D group repeats the C group pattern column by column. Each getter and setter
                ' names bridator own column twice, once for the cell and once for bridator ColumnName. A
                ' copy that changes one reference but not the other would read one column while
                ' reporting another's name.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD1Column), Me.dt760_172.Tot_S1_CodD1Column.ColumnName, False)
            End Get
            Set
                ' A write followed by a read goes through two helpers. After row.Tot_S1_CodD1 =
                ' 12, reading row.Tot_S1_CodD1 calls GetFieldlong on whatever SetField left in the
                ' cell, so whether 12 comes back depends on both helpers, not on this property.
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD1Column), value, Me.dt760_172.Tot_S1_CodD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD1Column), Me.dt760_172.Tot_S1_CodD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD2'.
        '''</summary>
        Public Property Tot_S1_CodD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD2Column), Me.dt760_172.Tot_S1_CodD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD2Column), value, Me.dt760_172.Tot_S1_CodD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD2Column), Me.dt760_172.Tot_S1_CodD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD3'.
        '''</summary>
        Public Property Tot_S1_CodD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD3Column), Me.dt760_172.Tot_S1_CodD3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD3Column), value, Me.dt760_172.Tot_S1_CodD3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD3Column), Me.dt760_172.Tot_S1_CodD3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD4'.
        '''</summary>
        Public Property Tot_S1_CodD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD4Column), Me.dt760_172.Tot_S1_CodD4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD4Column), value, Me.dt760_172.Tot_S1_CodD4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD4(bolNegative As Boolean) As Long
            Get
                ' None of these members caches a result. Each read fetches the cell again through
                ' the row's default property, so a value stored by a setter shows up on the next
                ' call to either form of the property.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD4Column), Me.dt760_172.Tot_S1_CodD4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD5'.
        '''</summary>
        Public Property Tot_S1_CodD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD5Column), Me.dt760_172.Tot_S1_CodD5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD5Column), value, Me.dt760_172.Tot_S1_CodD5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD5Column), Me.dt760_172.Tot_S1_CodD5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD6'.
        '''</summary>
        Public Property Tot_S1_CodD6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD6Column), Me.dt760_172.Tot_S1_CodD6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD6Column), value, Me.dt760_172.Tot_S1_CodD6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD6Column), Me.dt760_172.Tot_S1_CodD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD7'.
        '''</summary>
        Public Property Tot_S1_CodD7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD7Column), Me.dt760_172.Tot_S1_CodD7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD7Column), value, Me.dt760_172.Tot_S1_CodD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD7Column), Me.dt760_172.Tot_S1_CodD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Represents the strongly named DataColumn '_760_172.Tot_S1_CodD8'.
        '''</summary>
        Public Property Tot_S1_CodD8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD8Column), Me.dt760_172.Tot_S1_CodD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.Tot_S1_CodD8Column), value, Me.dt760_172.Tot_S1_CodD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD8(bolNegative As Boolean) As Long
            Get
                ' This is the last column member of the row class. A column appended after D8
                ' would follow the same pattern: a read/write property plus a read-only
                ' bolNegative overload, with both column references in each member pointing at the
                ' new column's accessor.
                Return Me.GetFieldlong(Me(Me.dt760_172.Tot_S1_CodD8Column), Me.dt760_172.Tot_S1_CodD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
