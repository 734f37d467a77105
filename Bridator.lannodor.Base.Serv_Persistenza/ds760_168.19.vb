Imports  Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_168
    Inherits DataSetBase
    
    Partial Public Class _760_168Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Every total in this row follows the same two-member pattern: a read/write property plus
        ''' a read-only overload taking the flag. A new total column needs both members, and all of
        ''' them should name the same column.
        ''' </summary>
        Public Property Tot_S1_CodI2 As Long
            Get
                ' The value object, the column name and the flag all come from the same column
                ' object. Changing only one of them would read one column while reporting another
                ' column's name to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI2Column), Me.dt760_168.Tot_S1_CodI2Column.ColumnName, False)
            End Get
            Set
                ' SetField gets the row's current value for the column as well as the incoming
                ' Long and the column name. Whatever it does with the value, the change goes
                ' through that shared routine, not a direct assignment to the row item.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodI2Column), value, Me.dt760_168.Tot_S1_CodI2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is a parameterized overload of the property with the same name. VB allows it beside
        ''' the parameterless form because the parameter list differs. It is ReadOnly, so writes
        ''' always go through the parameterless setter. Calling it with False gives the same result
        ''' as the plain getter, which hardcodes False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI2(bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged. This is the only difference from the
                ' getter above, so any handling of the flag lives in GetFieldlong, not here.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI2Column), Me.dt760_168.Tot_S1_CodI2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodI4 reads and writes Tot_S1_CodI4Column of dt760_168. Both the assignment
        ''' row.Tot_S1_CodI4 = 5 and the read row.Tot_S1_CodI4 use that one column object, through
        ''' the setter and the getter.
        ''' </summary>
        Public Property Tot_S1_CodI4 As Long
            Get
                ' The getter is typed Long (64-bit), so the total must fit in that range whatever
                ' type the underlying column stores.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI4Column), Me.dt760_168.Tot_S1_CodI4Column.ColumnName, False)
            End Get
            Set
                ' No range or sign check happens here. Any Long the caller assigns goes straight
                ' to SetField, after the column's current content read through the row indexer.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodI4Column), value, Me.dt760_168.Tot_S1_CodI4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload is ReadOnly, so an assignment such as row.Tot_S1_CodI4(True) = 1 does not
        ''' compile. The flag can only be supplied on reads.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI4(bolNegative As Boolean) As Long
            Get
                ' The row indexer is evaluated on every read, so the property keeps no copy of its
                ' own. Two reads in a row each fetch the column's content from the row again.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI4Column), Me.dt760_168.Tot_S1_CodI4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodI5 is bound to Tot_S1_CodI5Column. Each pair of members names its column six
        ''' times: twice in the getter, twice in the setter and twice in the overload. Copying a
        ''' neighbouring block means renaming all six.
        ''' </summary>
        Public Property Tot_S1_CodI5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI5Column), Me.dt760_168.Tot_S1_CodI5Column.ColumnName, False)
            End Get
            Set
                ' The column's old content is passed to SetField as the first argument, before the
                ' new value. Reordering the arguments would swap what SetField receives.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodI5Column), value, Me.dt760_168.Tot_S1_CodI5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' row.Tot_S1_CodI5(True) and row.Tot_S1_CodI5 pass the same value object and column name
        ''' to GetFieldlong. Only the final Boolean differs, True against False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI5Column), Me.dt760_168.Tot_S1_CodI5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodI7 uses Tot_S1_CodI7Column for every read and write in the pair below.
        ''' </summary>
        Public Property Tot_S1_CodI7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI7Column), Me.dt760_168.Tot_S1_CodI7Column.ColumnName, False)
            End Get
            Set
                ' The setter takes the column name from the column object, not a literal. Renaming
                ' the column in dt760_168 keeps this call in step.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodI7Column), value, Me.dt760_168.Tot_S1_CodI7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameter is named bolNegative, but the property does nothing with it except pass it
        ''' on.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI7Column), Me.dt760_168.Tot_S1_CodI7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodI8 is bound to Tot_S1_CodI8Column. Its getter and overload differ only in the
        ''' flag they pass.
        ''' </summary>
        Public Property Tot_S1_CodI8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI8Column), Me.dt760_168.Tot_S1_CodI8Column.ColumnName, False)
            End Get
            Set
                ' Assigning to Tot_S1_CodI8 always reaches SetField. No short-circuit skips the
                ' call when the value is unchanged.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodI8Column), value, Me.dt760_168.Tot_S1_CodI8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that wants the flag set must use this overload. The parameterless getter above
        ''' cannot be told to pass True.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI8(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI8Column), Me.dt760_168.Tot_S1_CodI8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodI9 is bound to Tot_S1_CodI9Column in all three accessors.
        ''' </summary>
        Public Property Tot_S1_CodI9 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI9Column), Me.dt760_168.Tot_S1_CodI9Column.ColumnName, False)
            End Get
            Set
                ' The Long value is passed to SetField as is. No conversion to the column's
                ' storage type happens in this property.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodI9Column), value, Me.dt760_168.Tot_S1_CodI9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Reading Tot_S1_CodI9(False) gives the same call as Tot_S1_CodI9, because both reach
        ''' GetFieldlong with False.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodI9(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodI9Column), Me.dt760_168.Tot_S1_CodI9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodL1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL1Column), Me.dt760_168.Tot_S1_CodL1Column.ColumnName, False)
            End Get
            Set
                ' The row indexer Me(column) is read before SetField runs. SetField therefore sees
                ' the content from before this assignment.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL1Column), value, Me.dt760_168.Tot_S1_CodL1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload for Tot_S1_CodL1 forwards bolNegative without changing it.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL1Column), Me.dt760_168.Tot_S1_CodL1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL2 is bound to Tot_S1_CodL2Column for reading and writing.
        ''' </summary>
        Public Property Tot_S1_CodL2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL2Column), Me.dt760_168.Tot_S1_CodL2Column.ColumnName, False)
            End Get
            Set
                ' Writes to Tot_S1_CodL2 go through SetField with the column name, like every
                ' other setter in this row.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL2Column), value, Me.dt760_168.Tot_S1_CodL2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True here and False to the plain getter changes only the third argument
        ''' GetFieldlong receives.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL2Column), Me.dt760_168.Tot_S1_CodL2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL3 is bound to Tot_S1_CodL3Column.
        ''' </summary>
        Public Property Tot_S1_CodL3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL3Column), Me.dt760_168.Tot_S1_CodL3Column.ColumnName, False)
            End Get
            Set
                ' A typo in either column reference here would write to one column while naming
                ' another. The value argument and the name argument must use the same column
                ' object.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL3Column), value, Me.dt760_168.Tot_S1_CodL3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload for Tot_S1_CodL3 has no setter, so it cannot be the target of an
        ''' assignment.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL3Column), Me.dt760_168.Tot_S1_CodL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL4 is bound to Tot_S1_CodL4Column in its getter, setter and overload.
        ''' </summary>
        Public Property Tot_S1_CodL4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL4Column), Me.dt760_168.Tot_S1_CodL4Column.ColumnName, False)
            End Get
            Set
                ' Tot_S1_CodL4 gets no special handling: its setter has the same shape as every
                ' other total's.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL4Column), value, Me.dt760_168.Tot_S1_CodL4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is forwarded to GetFieldlong exactly as given.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL4Column), Me.dt760_168.Tot_S1_CodL4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL5 is bound to Tot_S1_CodL5Column.
        ''' </summary>
        Public Property Tot_S1_CodL5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL5Column), Me.dt760_168.Tot_S1_CodL5Column.ColumnName, False)
            End Get
            Set
                ' The setter passes SetField three arguments in a fixed order: the current value,
                ' the new Long, then the column name.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL5Column), value, Me.dt760_168.Tot_S1_CodL5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag variant of Tot_S1_CodL5 shares the column and name arguments of the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL5Column), Me.dt760_168.Tot_S1_CodL5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL6 is bound to Tot_S1_CodL6Column.
        ''' </summary>
        Public Property Tot_S1_CodL6 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL6Column), Me.dt760_168.Tot_S1_CodL6Column.ColumnName, False)
            End Get
            Set
                ' A write to Tot_S1_CodL6 never touches another column's value. Both column
                ' references point at Tot_S1_CodL6Column.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL6Column), value, Me.dt760_168.Tot_S1_CodL6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL6(True) differs from Tot_S1_CodL6 only in the Boolean handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL6Column), Me.dt760_168.Tot_S1_CodL6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL7 is bound to Tot_S1_CodL7Column.
        ''' </summary>
        Public Property Tot_S1_CodL7 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL7Column), Me.dt760_168.Tot_S1_CodL7Column.ColumnName, False)
            End Get
            Set
                ' The assignment is delegated to SetField, as for every total in this row.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL7Column), value, Me.dt760_168.Tot_S1_CodL7Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag argument for Tot_S1_CodL7 goes straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL7Column), Me.dt760_168.Tot_S1_CodL7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL8 is bound to Tot_S1_CodL8Column.
        ''' </summary>
        Public Property Tot_S1_CodL8 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL8Column), Me.dt760_168.Tot_S1_CodL8Column.ColumnName, False)
            End Get
            Set
                ' The column name passed to SetField comes from the same column object whose value
                ' is passed first.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL8Column), value, Me.dt760_168.Tot_S1_CodL8Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Tot_S1_CodL8 overload is read-only, like all the flag overloads here.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL8(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL8Column), Me.dt760_168.Tot_S1_CodL8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodL9 is bound to Tot_S1_CodL9Column and closes the L group.
        ''' </summary>
        Public Property Tot_S1_CodL9 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL9Column), Me.dt760_168.Tot_S1_CodL9Column.ColumnName, False)
            End Get
            Set
                ' The setter for Tot_S1_CodL9 keeps the shared SetField call shape.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodL9Column), value, Me.dt760_168.Tot_S1_CodL9Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing False reproduces the plain Tot_S1_CodL9 getter.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodL9(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodL9Column), Me.dt760_168.Tot_S1_CodL9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodM1 starts the M group and is bound to Tot_S1_CodM1Column.
        ''' </summary>
        Public Property Tot_S1_CodM1 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM1Column), Me.dt760_168.Tot_S1_CodM1Column.ColumnName, False)
            End Get
            Set
                ' Writing Tot_S1_CodM1 passes the old column content, the new value and the column
                ' name to SetField, in that order.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM1Column), value, Me.dt760_168.Tot_S1_CodM1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag reaches GetFieldlong unchanged for Tot_S1_CodM1.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodM1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM1Column), Me.dt760_168.Tot_S1_CodM1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodM2 is bound to Tot_S1_CodM2Column.
        ''' </summary>
        Public Property Tot_S1_CodM2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM2Column), Me.dt760_168.Tot_S1_CodM2Column.ColumnName, False)
            End Get
            Set
                ' Tot_S1_CodM2 assignments go through SetField with its own column name.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM2Column), value, Me.dt760_168.Tot_S1_CodM2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodM2(False) and Tot_S1_CodM2 make the same GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodM2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM2Column), Me.dt760_168.Tot_S1_CodM2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Tot_S1_CodM3 is bound to Tot_S1_CodM3Column. It is the last total defined in this
        ''' partial row class.
        ''' </summary>
        Public Property Tot_S1_CodM3 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM3Column), Me.dt760_168.Tot_S1_CodM3Column.ColumnName, False)
            End Get
            Set
                ' The setter for Tot_S1_CodM3 hands the value to SetField like its siblings.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM3Column), value, Me.dt760_168.Tot_S1_CodM3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The flag overload for Tot_S1_CodM3 forwards bolNegative and cannot be assigned.
        ''' </summary>
        Public ReadOnly Property Tot_S1_CodM3(bolNegative As Boolean) As Long
            Get
                ' Both column references name Tot_S1_CodM3Column, so the value read and the name
                ' reported belong to the same column.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM3Column), Me.dt760_168.Tot_S1_CodM3Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
