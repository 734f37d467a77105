' Exposes one row of the dt760_358 table as typed properties, so callers read and write fields by
' name instead of through the untyped row indexer. Every getter fetches the raw cell with
' Me.Item(column) and hands it, with the column name, to a base-class helper: GetFieldString for
' code columns and GetFieldlong for numeric ones. Every setter passes the current cell, the new
' value and the column name to SetField. Most numeric fields also have a read-only overload whose
' Boolean argument is passed on as the helper's third argument, while the plain getter always
' passes False. All accessors depend on one shared reference, the row's dt760_358 table object,
' which supplies each column.
Option Strict Off
Option Explicit On

Partial Public Class ds760_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-write accessor for Filler06. Its getter hard-codes False as the flag, so reading
        ''' Filler06 gives the same result as Filler06(False) on the same cell.
        ''' </summary>
        Public Property Filler06 As Long
            Get
                ' Me.Item(column) returns the stored object, which may be DBNull for an unset
                ' cell; turning that, or any other raw content, into a Long is left entirely to
                ' GetFieldlong. If Me.dt760_358 is Nothing, this line throws before the helper
                ' runs.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.Filler06Column), Me.dt760_358.Filler06Column.ColumnName, False)
            End Get
            Set
                ' SetField receives the row item, the new value and the column name, in that
                ' order. If its first parameter is ByRef, VB copies Me.Item(...) into a temporary
                ' and writes it back into the row after the call returns, which is how a property
                ' argument can be updated.
                Me.SetField(Me.Item(Me.dt760_358.Filler06Column), value, Me.dt760_358.Filler06Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB lets this parameterized read-only property share bridator name with the read-write one.
        ''' Callers choose it by supplying the flag, e.g. Filler06(True). There is no setter with a
        ''' flag, so writes always go through the plain property.
        ''' </summary>
        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Long
            Get
                ' Uses the same column and helper as the plain getter, and only the third argument
                ' differs. For example, Filler06(True) sends True, while Filler06 and
                ' Filler06(False) both send False.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.Filler06Column), Me.dt760_358.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code columns have no flag overload, because GetFieldString is only ever called here with
        ''' the raw value and the column name.
        ''' </summary>
        Public Property G22_VarDimCod34 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod34Column), Me.dt760_358.G22_VarDimCod34Column.ColumnName)
            End Get
            Set
                ' The String goes to the same SetField helper as the numeric setters, so any
                ' per-type handling must happen inside SetField and not here.
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod34Column), value, Me.dt760_358.G22_VarDimCod34Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with G22_VarDimCod34 only by its suffix. Nothing here ties the two cells together
        ''' or checks one when the other changes.
        ''' </summary>
        Public Property G22_VarDimVal34 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal34Column), Me.dt760_358.G22_VarDimVal34Column.ColumnName, False)
            End Get
            Set
                ' The setter takes no flag, so a write cannot vary with it; only reads through the
                ' overload can.
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal34Column), value, Me.dt760_358.G22_VarDimVal34Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Chosen when an argument is supplied. An assignment such as G22_VarDimVal34(True) = 5
        ''' does not compile, because this form has no Set.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed on exactly as given, so whatever GetFieldlong does with it
                ' applies in the same way to every numeric column that uses this pattern.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal34Column), Me.dt760_358.G22_VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Slot 35 follows the same layout as slot 34: code, plain value, and signed value read.
        ''' Each accessor addresses bridator own column object, so changing one slot's column leaves the
        ''' others untouched.
        ''' </summary>
        Public Property G22_VarDimCod35 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod35Column), Me.dt760_358.G22_VarDimCod35Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod35Column), value, Me.dt760_358.G22_VarDimCod35Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal35 As Long
            Get
                ' Like the slot 34 value, this reads through GetFieldlong with False, so it
                ' matches G22_VarDimVal35(False).
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal35Column), Me.dt760_358.G22_VarDimVal35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal35Column), value, Me.dt760_358.G22_VarDimVal35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal35Column), Me.dt760_358.G22_VarDimVal35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Later slots repeat the slot 34 layout. Each property names its own Column member on the
        ''' table object, so adding a slot also needs that member before the accessor compiles.
        ''' </summary>
        Public Property G22_VarDimCod36 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod36Column), Me.dt760_358.G22_VarDimCod36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod36Column), value, Me.dt760_358.G22_VarDimCod36Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal36 As Long
            Get
                ' For example, reading G22_VarDimVal36 sends False as the third argument, while
                ' G22_VarDimVal36(True) sends True. Both read the same cell.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal36Column), Me.dt760_358.G22_VarDimVal36Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal36Column), value, Me.dt760_358.G22_VarDimVal36Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overload resolution picks this form only when a Boolean is supplied, and the
        ''' parameterless call binds to the read-write property above.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal36Column), Me.dt760_358.G22_VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod37 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod37Column), Me.dt760_358.G22_VarDimCod37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod37Column), value, Me.dt760_358.G22_VarDimCod37Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal37 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal37Column), Me.dt760_358.G22_VarDimVal37Column.ColumnName, False)
            End Get
            Set
                ' The value is a Long whatever type the underlying column holds. With Option
                ' Strict Off, any narrowing needed inside SetField is checked at run time instead
                ' of being rejected by the compiler.
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal37Column), value, Me.dt760_358.G22_VarDimVal37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal37Column), Me.dt760_358.G22_VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod38 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod38Column), Me.dt760_358.G22_VarDimCod38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod38Column), value, Me.dt760_358.G22_VarDimCod38Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal38 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal38Column), Me.dt760_358.G22_VarDimVal38Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal38Column), value, Me.dt760_358.G22_VarDimVal38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal38Column), Me.dt760_358.G22_VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The name suffix and the Column member must be renamed together. The getter, setter and
        ''' the overload below each refer to G22_VarDimCod40Column or G22_VarDimVal40Column
        ''' separately.
        ''' </summary>
        Public Property G22_VarDimCod40 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod40Column), Me.dt760_358.G22_VarDimCod40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod40Column), value, Me.dt760_358.G22_VarDimCod40Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal40 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal40Column), Me.dt760_358.G22_VarDimVal40Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal40Column), value, Me.dt760_358.G22_VarDimVal40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column as the read-write G22_VarDimVal40, so a value set there is
                ' what this overload sees on the next read.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal40Column), Me.dt760_358.G22_VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod41 As String
            Get
                ' The column object is looked up through Me.dt760_358 again on every access, so
                ' the row holds no cached value that could go stale.
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod41Column), Me.dt760_358.G22_VarDimCod41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod41Column), value, Me.dt760_358.G22_VarDimCod41Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal41 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal41Column), Me.dt760_358.G22_VarDimVal41Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal41Column), value, Me.dt760_358.G22_VarDimVal41Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                ' A signed read for slot 41 that follows the same pattern, with the caller's flag
                ' passed straight to GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal41Column), Me.dt760_358.G22_VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod42 As String
            Get
                ' GetFieldString receives the raw cell exactly as stored, so it alone decides what
                ' a DBNull code cell returns.
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod42Column), Me.dt760_358.G22_VarDimCod42Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod42Column), value, Me.dt760_358.G22_VarDimCod42Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal42 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal42Column), Me.dt760_358.G22_VarDimVal42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal42Column), value, Me.dt760_358.G22_VarDimVal42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                ' Changing the helper for one slot means editing this overload and the plain
                ' getter together, or the two reads of the same cell would diverge.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal42Column), Me.dt760_358.G22_VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod43 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod43Column), Me.dt760_358.G22_VarDimCod43Column.ColumnName)
            End Get
            Set
                ' Code setters never touch the paired value column, so writing a code leaves
                ' G22_VarDimVal43 as it was.
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod43Column), value, Me.dt760_358.G22_VarDimCod43Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal43 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal43Column), Me.dt760_358.G22_VarDimVal43Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal43Column), value, Me.dt760_358.G22_VarDimVal43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is the only input that differs from the plain getter, so both calls see
                ' the same column and column name.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal43Column), Me.dt760_358.G22_VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod44 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod44Column), Me.dt760_358.G22_VarDimCod44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod44Column), value, Me.dt760_358.G22_VarDimCod44Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal44 As Long
            Get
                ' The plain getter's hard-coded False is the default reading for every numeric
                ' column here.
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal44Column), Me.dt760_358.G22_VarDimVal44Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal44Column), value, Me.dt760_358.G22_VarDimVal44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal44Column), Me.dt760_358.G22_VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod45 As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_358.G22_VarDimCod45Column), Me.dt760_358.G22_VarDimCod45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimCod45Column), value, Me.dt760_358.G22_VarDimCod45Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Numeric accessor for slot 45. Reads through the code shown here go only through this
        ''' property, which always passes False to GetFieldlong.
        ''' </summary>
        Public Property G22_VarDimVal45 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_358.G22_VarDimVal45Column), Me.dt760_358.G22_VarDimVal45Column.ColumnName, False)
            End Get
            Set
                ' Like the other setters, this gives SetField the current cell, the new Long and
                ' the column name, and relies on SetField to store it.
                Me.SetField(Me.Item(Me.dt760_358.G22_VarDimVal45Column), value, Me.dt760_358.G22_VarDimVal45Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
