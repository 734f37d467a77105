Option Strict Off
Option Explicit On


Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every property in this class follows the same pattern. The column used in the indexer
        ''' and the one whose ColumnName is passed must be the same column. If they drift apart
        ''' after a block is copied, the value is read or written in one column while the helper is
        ''' given another column's name.
        ''' </summary>
        Public Property NumS_S153() As Short
            Get
                ' The cell is read through the row indexer before GetFieldShort runs, so null and
                ' missing-value handling is left to that helper. On a deleted row the indexer
                ' itself throws DeletedRowInaccessibleException, and the helper is never reached.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S153Column), Me.dt760_100.NumS_S153Column.ColumnName)
            End Get
            Set
                ' The current cell value, the new value and the column name all go to SetField
                ' together. The property does no range or change check of bridator own. With Option
                ' Strict Off a caller may assign an Integer, which is narrowed to Short at the
                ' call site: 32767 passes, but 40000 throws OverflowException before SetField is
                ' called.
                Me.SetField(Me(Me.dt760_100.NumS_S153Column), value, Me.dt760_100.NumS_S153Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_S156() As Short
            Get
                ' ColumnName is read from the column object on every call rather than kept in a
                ' field, so if the column is renamed on its table at run time the helper receives
                ' the new name.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S156Column), Me.dt760_100.NumS_S156Column.ColumnName)
            End Get
            Set
                ' The setter also reads the existing cell through the indexer before SetField
                ' runs. A write to a deleted row therefore throws DeletedRowInaccessibleException
                ' as well, and no value reaches SetField.
                Me.SetField(Me(Me.dt760_100.NumS_S156Column), value, Me.dt760_100.NumS_S156Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_S160() As Short
            Get
                ' Indexing a DataRow by a DataColumn returns the Default version of the value.
                ' That is the Proposed value while an edit begun with BeginEdit is open, and the
                ' Current value otherwise, so mid-edit GetFieldShort sees the uncommitted value.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S160Column), Me.dt760_100.NumS_S160Column.ColumnName)
            End Get
            Set
                ' For the same reason, the old value handed to SetField during an open edit is the
                ' proposed one, not the last accepted one.
                Me.SetField(Me(Me.dt760_100.NumS_S160Column), value, Me.dt760_100.NumS_S160Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_S163() As Short
            Get
                ' The return type is Short, so the getter can never return Nothing. Whatever
                ' GetFieldShort yields for a DBNull cell is what the caller sees, and this
                ' property alone cannot tell it apart from a stored number.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S163Column), Me.dt760_100.NumS_S163Column.ColumnName)
            End Get
            Set
                ' Because value is typed Short, assigning Nothing to this property arrives here as
                ' 0. SetField then gets 0, not DBNull, so this property cannot be used to set the
                ' cell to null.
                Me.SetField(Me(Me.dt760_100.NumS_S163Column), value, Me.dt760_100.NumS_S163Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_S171() As Short
            Get
                ' The indexer only accepts a column object that belongs to the row's own table. A
                ' column from another table makes it throw ArgumentException before GetFieldShort
                ' is called.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S171Column), Me.dt760_100.NumS_S171Column.ColumnName)
            End Get
            Set
                ' With Option Strict Off a Double is narrowed at the call site, rounding to the
                ' nearest value with ties to even: 2.5 becomes 2 and 3.5 becomes 4. SetField never
                ' receives a fractional value.
                Me.SetField(Me(Me.dt760_100.NumS_S171Column), value, Me.dt760_100.NumS_S171Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_S177() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_S177Column), Me.dt760_100.NumS_S177Column.ColumnName)
            End Get
            Set
                ' A String is converted at the call site too: "12" arrives as 12, while "abc"
                ' throws InvalidCastException before the cell is read.
                Me.SetField(Me(Me.dt760_100.NumS_S177Column), value, Me.dt760_100.NumS_S177Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumS_I, NumS_I1 and NumS_I2 are three separate columns. Setting one never updates the
        ''' others.
        ''' </summary>
        Public Property NumS_I() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_IColumn), Me.dt760_100.NumS_IColumn.ColumnName)
            End Get
            Set
                ' The lower bound follows the same rule as the upper one: -32768 is accepted, but
                ' -32769 throws OverflowException before SetField runs.
                Me.SetField(Me(Me.dt760_100.NumS_IColumn), value, Me.dt760_100.NumS_IColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_I1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_I1Column), Me.dt760_100.NumS_I1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_I1Column), value, Me.dt760_100.NumS_I1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_I2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_I2Column), Me.dt760_100.NumS_I2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_I2Column), value, Me.dt760_100.NumS_I2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_M() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_MColumn), Me.dt760_100.NumS_MColumn.ColumnName)
            End Get
            Set
                ' Under Option Strict Off a Boolean converts to Short as well. True arrives as -1
                ' and False as 0, and that number is what SetField gets.
                Me.SetField(Me(Me.dt760_100.NumS_MColumn), value, Me.dt760_100.NumS_MColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Section counters such as NumS_MSezIII have their own columns beside NumS_M. No code here
        ''' keeps them in step with it.
        ''' </summary>
        Public Property NumS_MSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_MSezIIIColumn), Me.dt760_100.NumS_MSezIIIColumn.ColumnName)
            End Get
            Set
                ' Incrementing through the property, as in NumS_M = NumS_M + 1, widens the sum to
                ' Integer and narrows it back on assignment. When the cell holds 32767 the sum is
                ' 32768, so the assignment throws OverflowException and the cell keeps 32767.
                Me.SetField(Me(Me.dt760_100.NumS_MSezIIIColumn), value, Me.dt760_100.NumS_MSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_Q() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QColumn), Me.dt760_100.NumS_QColumn.ColumnName)
            End Get
            Set
                ' A compound assignment such as NumS_Q += 2 runs the getter and then the setter.
                ' That means two separate indexer reads and one SetField call, with nothing
                ' holding the row steady between them.
                Me.SetField(Me(Me.dt760_100.NumS_QColumn), value, Me.dt760_100.NumS_QColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QSezIIIColumn), Me.dt760_100.NumS_QSezIIIColumn.ColumnName)
            End Get
            Set
                ' If this property is passed ByRef to a method, VB copies it into a temporary and
                ' calls this setter after the method returns. SetField then runs even if the
                ' method left the value unchanged.
                Me.SetField(Me(Me.dt760_100.NumS_QSezIIIColumn), value, Me.dt760_100.NumS_QSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QSezVIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QSezVIBColumn), Me.dt760_100.NumS_QSezVIBColumn.ColumnName)
            End Get
            Set
                ' An enum value assigned here is stored as its underlying number. A member defined
                ' as 3 arrives as 3, and one outside the Short range throws OverflowException as
                ' an Integer would.
                Me.SetField(Me(Me.dt760_100.NumS_QSezVIBColumn), value, Me.dt760_100.NumS_QSezVIBColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Each Rigo counter is a separate column from NumS_Q and bridator section counters. Assigning
        ''' one leaves the rest unchanged.
        ''' </summary>
        Public Property NumS_QRigo36() As Short
            Get
                ' Nothing is cached in the property: every read goes back to the row. Two reads
                ' with another write between them can return different numbers.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QRigo36Column), Me.dt760_100.NumS_QRigo36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_QRigo36Column), value, Me.dt760_100.NumS_QRigo36Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QRigo38() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QRigo38Column), Me.dt760_100.NumS_QRigo38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_QRigo38Column), value, Me.dt760_100.NumS_QRigo38Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QAltE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QAltEColumn), Me.dt760_100.NumS_QAltEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_QAltEColumn), value, Me.dt760_100.NumS_QAltEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QRigo58() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QRigo58Column), Me.dt760_100.NumS_QRigo58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_QRigo58Column), value, Me.dt760_100.NumS_QRigo58Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QRigo60() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QRigo60Column), Me.dt760_100.NumS_QRigo60Column.ColumnName)
            End Get
            Set
                ' Each setter writes at once, so swapping two of these counters needs a temporary
                ' variable. Assigning NumS_QRigo58 to NumS_QRigo60 and then NumS_QRigo60 to
                ' NumS_QRigo58 leaves both holding the old NumS_QRigo58 value.
                Me.SetField(Me(Me.dt760_100.NumS_QRigo60Column), value, Me.dt760_100.NumS_QRigo60Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QRigo67() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QRigo67Column), Me.dt760_100.NumS_QRigo67Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_QRigo67Column), value, Me.dt760_100.NumS_QRigo67Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_QSezXXV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_QSezXXVColumn), Me.dt760_100.NumS_QSezXXVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_QSezXXVColumn), value, Me.dt760_100.NumS_QSezXXVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_V() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_VColumn), Me.dt760_100.NumS_VColumn.ColumnName)
            End Get
            Set
                ' Copying from another row, as in a.NumS_V = b.NumS_V, passes b's cell through
                ' GetFieldShort and then SetField. A DBNull in b therefore reaches a as whatever
                ' Short GetFieldShort returned, not as null.
                Me.SetField(Me(Me.dt760_100.NumS_VColumn), value, Me.dt760_100.NumS_VColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_VSezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_VSezIColumn), Me.dt760_100.NumS_VSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_VSezIColumn), value, Me.dt760_100.NumS_VSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_VSezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_VSezIIColumn), Me.dt760_100.NumS_VSezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_VSezIIColumn), value, Me.dt760_100.NumS_VSezIIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NumS_J and NumS_OP, and their section variants below, are likewise independent columns.
        ''' Assigning one leaves the others untouched.
        ''' </summary>
        Public Property NumS_J() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_JColumn), Me.dt760_100.NumS_JColumn.ColumnName)
            End Get
            Set
                ' Integer division with \ gives a whole number, so 7 \ 2 stores 3. Using / gives a
                ' Double, so 7 / 2 is 3.5 and is rounded to 4 before SetField sees it.
                Me.SetField(Me(Me.dt760_100.NumS_JColumn), value, Me.dt760_100.NumS_JColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_OP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_OPColumn), Me.dt760_100.NumS_OPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_OPColumn), value, Me.dt760_100.NumS_OPColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_JSezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_JSezIColumn), Me.dt760_100.NumS_JSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_JSezIColumn), value, Me.dt760_100.NumS_JSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_OPSezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_OPSezIColumn), Me.dt760_100.NumS_OPSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_OPSezIColumn), value, Me.dt760_100.NumS_OPSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_OPSezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_OPSezIIColumn), Me.dt760_100.NumS_OPSezIIColumn.ColumnName)
            End Get
            Set
                ' Every conversion happens before the setter body runs, so SetField only ever sees
                ' a Short. A Long 32768 and an Integer 32768 fail in the same way, at the caller,
                ' with the cell left unchanged.
                Me.SetField(Me(Me.dt760_100.NumS_OPSezIIColumn), value, Me.dt760_100.NumS_OPSezIIColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
