Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_168

    Inherits DataSetBase
    
    Partial Public Class _760_168Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Each code total comes as a pair: this read-write property and a read-only overload that
        ''' takes bolNegative. The parameterless getter always passes False, so Tot_S1_Cod87 returns
        ''' the same as Tot_S1_Cod87(False). Only the overload lets a caller choose the other
        ''' treatment of negatives.
        ''' </summary>
        Public Property Tot_S1_Cod87() As Long
            Get
                ' Me(column) passes the row's current value for that column, and the column name
                ' travels with it, so both arguments must name the same column.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod87Column), Me.dt760_168.Tot_S1_Cod87Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go only through this parameterless form, because the bolNegative overload
                ' has no setter. The value reaches the row through the shared helper rather than a
                ' direct Me(column) assignment, so the helper's empty-value handling applies on
                ' write as well as on read.
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod87Column), value, Me.dt760_168.Tot_S1_Cod87Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload can share the name only because bridator parameter list differs. The Boolean
        ''' goes unchanged to GetFieldlong, and this overload adds no logic of bridator own.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod87(ByVal bolNegative As Boolean) As Long
            Get
                ' Callers pass the flag in parentheses, as in row.Tot_S1_Cod87(True), while
                ' row.Tot_S1_Cod87() with empty parentheses still selects the parameterless
                ' property, because Visual Basic matches the overload on the arguments given.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod87Column), Me.dt760_168.Tot_S1_Cod87Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Every later pair repeats this pattern. A pair names bridator column six times: value and name
        ''' in the getter, in the setter and in the overload. When a pair is copied for a new code,
        ''' all six must change together, or one code would quietly read or write another code's
        ''' column.
        ''' </summary>
        Public Property Tot_S1_Cod88() As Long
            Get
                ' Me(column) is evaluated before GetFieldlong runs, so on a row whose RowState is
                ' Deleted the DataRow indexer throws DeletedRowInaccessibleException here and the
                ' helper is never reached.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod88Column), Me.dt760_168.Tot_S1_Cod88Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Arguments are evaluated left to right, so the first one is the value the column
                ' holds before the write, and the helper receives that old value, the new value
                ' and the column name together.
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod88Column), value, Me.dt760_168.Tot_S1_Cod88Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With no Set block, an assignment such as row.Tot_S1_Cod88(True) = 5 is a compile error,
        ''' and writes must use the parameterless Tot_S1_Cod88.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod88(ByVal bolNegative As Boolean) As Long
            Get
                ' Option Strict Off at the top lets the Object returned by Me(column) go to
                ' GetFieldlong without an explicit cast, so any conversion it needs is attempted
                ' at run time instead of being checked by the compiler.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod88Column), Me.dt760_168.Tot_S1_Cod88Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod89() As Long
            Get
                ' A null cell reaches GetFieldlong as DBNull.Value, not Nothing, because that is
                ' what the DataRow indexer returns, and the Long that comes back for it is decided
                ' inside the helper, not in this getter.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod89Column), Me.dt760_168.Tot_S1_Cod89Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The DataRow indexer throws ArgumentException when the column belongs to a
                ' different table, so dt760_168 has to be this row's own table for the setter's
                ' first argument to evaluate.
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod89Column), value, Me.dt760_168.Tot_S1_Cod89Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod89(ByVal bolNegative As Boolean) As Long
            Get
                ' The indexer without a version argument reads the Default version, so between
                ' BeginEdit and EndEdit this getter, like all the others, sees the proposed value
                ' that is not yet committed.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod89Column), Me.dt760_168.Tot_S1_Cod89Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod90() As Long
            Get
                ' No property here reads DataRowVersion.Original, so a caller who needs the value
                ' as it stood at the last AcceptChanges must index the row with that version
                ' directly.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod90Column), Me.dt760_168.Tot_S1_Cod90Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' If the table's column member were Nothing, the indexer in the first argument
                ' would throw before ColumnName is ever read, so the helper only runs once all
                ' three arguments are evaluated.
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod90Column), value, Me.dt760_168.Tot_S1_Cod90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod90(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is read on each call and nothing is cached, so two reads with different
                ' flags against an unchanged row each make their own GetFieldlong call.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod90Column), Me.dt760_168.Tot_S1_Cod90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Codes are not consecutive: the numeric run skips 91, 92 and 95, and the lettered codes
        ''' follow. A property can exist only where the table defines a matching ...Column member,
        ''' so a new code needs that member on _760_168DataTable first, or this file will not
        ''' compile.
        ''' </summary>
        Public Property Tot_S1_Cod93() As Long
            Get
                ' The column is looked up through dt760_168 on every access rather than kept in a
                ' field of the row, so each call makes two reads of the table's column member, one
                ' for the value and one for the name.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod93Column), Me.dt760_168.Tot_S1_Cod93Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting Tot_S1_Cod93 passes only this column's value and name to the helper, and
                ' no setter in this class names more than one column.
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod93Column), value, Me.dt760_168.Tot_S1_Cod93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod93Column), Me.dt760_168.Tot_S1_Cod93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod94Column), Me.dt760_168.Tot_S1_Cod94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Long is a signed 64-bit type, so the setter accepts negative totals as well as
                ' positive ones, and whether a negative is stored as given is left to SetField.
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod94Column), value, Me.dt760_168.Tot_S1_Cod94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod94Column), Me.dt760_168.Tot_S1_Cod94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod96() As Long
            Get
                ' Cod96 ends the numeric codes, and the next pair starts the lettered ones with
                ' A1.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod96Column), Me.dt760_168.Tot_S1_Cod96Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod96Column), value, Me.dt760_168.Tot_S1_Cod96Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' When the row is typed as _760_168Row, the compiler chooses between the two Tot_S1_Cod96
        ''' properties at each call site from the arguments given.
        ''' </summary>
        Public ReadOnly Property Tot_S1_Cod96(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod96Column), Me.dt760_168.Tot_S1_Cod96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA1() As Long
            Get
                ' CodA1 starts a run with no gaps from A1 through A9, and each pair in it uses a
                ' column member of its own on the table.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA1Column), Me.dt760_168.Tot_S1_CodA1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA1Column), value, Me.dt760_168.Tot_S1_CodA1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA1Column), Me.dt760_168.Tot_S1_CodA1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA2Column), Me.dt760_168.Tot_S1_CodA2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' For example, row.Tot_S1_CodA2 = 250 first evaluates Me(Tot_S1_CodA2Column), then
                ' passes that old value, 250 and the column name to SetField in that order.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA2Column), value, Me.dt760_168.Tot_S1_CodA2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA2Column), Me.dt760_168.Tot_S1_CodA2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA3Column), Me.dt760_168.Tot_S1_CodA3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA3Column), value, Me.dt760_168.Tot_S1_CodA3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA3Column), Me.dt760_168.Tot_S1_CodA3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA4() As Long
            Get
                ' A row of this class can be passed anywhere a DataRowBase is expected, but these
                ' typed totals are reachable only through a _760_168Row reference.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA4Column), Me.dt760_168.Tot_S1_CodA4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA4Column), value, Me.dt760_168.Tot_S1_CodA4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA4Column), Me.dt760_168.Tot_S1_CodA4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA5() As Long
            Get
                ' Each getter takes its result straight from GetFieldlong with no further
                ' arithmetic, so any rounding, sign or default rule for these totals lives in that
                ' helper.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA5Column), Me.dt760_168.Tot_S1_CodA5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA5Column), value, Me.dt760_168.Tot_S1_CodA5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA5Column), Me.dt760_168.Tot_S1_CodA5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA6Column), Me.dt760_168.Tot_S1_CodA6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA6Column), value, Me.dt760_168.Tot_S1_CodA6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA6Column), Me.dt760_168.Tot_S1_CodA6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA7Column), Me.dt760_168.Tot_S1_CodA7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA7Column), value, Me.dt760_168.Tot_S1_CodA7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA7Column), Me.dt760_168.Tot_S1_CodA7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA8() As Long
            Get
                ' The column name is read from the column object at call time, so renaming a
                ' column in the table changes the name the helpers receive with no edit here.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA8Column), Me.dt760_168.Tot_S1_CodA8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA8Column), value, Me.dt760_168.Tot_S1_CodA8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA8Column), Me.dt760_168.Tot_S1_CodA8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA9Column), Me.dt760_168.Tot_S1_CodA9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodA9Column), value, Me.dt760_168.Tot_S1_CodA9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodA9Column), Me.dt760_168.Tot_S1_CodA9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB1() As Long
            Get
                ' After A9 the codes move to B, and B1 and B2 complete the list, which holds 18
                ' codes in all, each with one read-write and one read-only property.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodB1Column), Me.dt760_168.Tot_S1_CodB1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodB1Column), value, Me.dt760_168.Tot_S1_CodB1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodB1Column), Me.dt760_168.Tot_S1_CodB1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodB2Column), Me.dt760_168.Tot_S1_CodB2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with every setter, assigning the value the column already holds still goes
                ' through SetField, because this code makes no comparison before the call.
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodB2Column), value, Me.dt760_168.Tot_S1_CodB2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB2(ByVal bolNegative As Boolean) As Long
            Get
                ' B2's overload is the last member of _760_168Row, and a new code pair belongs
                ' inside this class, before its End Class, so that it can reach dt760_168 and the
                ' row indexer.
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodB2Column), Me.dt760_168.Tot_S1_CodB2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
