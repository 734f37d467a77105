' Typed read and write access to the columns of one row of the 760_093 table, each column kept as
' its own DataColumn on the row's dt760_093 member. Most numeric columns come as a pair of
' properties. The parameterless one reads through GetFieldlong with the flag fixed to False and
' writes through SetField. The read-only overload passes the caller's flag on unchanged. The
' string column U101c15 is read through GetFieldString, and its setter first checks the value
' against a fixed list of codes and shows a dialog instead of writing when the check fails.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_093
    Inherits DataSetBase
'''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_093Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Read-only, so it can't take an assignment. Visual Basic tells this overload apart from a
        ''' parameterless U101c5 by its argument count, and the flag goes to GetFieldlong untouched.
        ''' </summary>
        Public ReadOnly Property U101c5(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) indexes the row by the DataColumn object, so GetFieldlong gets the
                ' raw stored value together with the column's name as a separate argument.
                Return GetFieldlong(Me(Me.dt760_093.U101c5Column), Me.dt760_093.U101c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' U101c6 reads through the same call as U101c6(False), so both forms give the same number
        ''' for the same row.
        ''' </summary>
        Public Property U101c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c6Column), Me.dt760_093.U101c6Column.ColumnName, False)
            End Get
            Set
                ' Unlike the U101c15 setter, this one does no check of its own. Whatever value the
                ' caller gives goes straight to SetField with the column and its name.
                SetField(Me(Me.dt760_093.U101c6Column), value, Me.dt760_093.U101c6Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' row.U101c6(True) = x doesn't compile because this overload has no Set. Writes with a
        ''' flag have to use the parameterless property.
        ''' </summary>
        Public ReadOnly Property U101c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c6Column), Me.dt760_093.U101c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c7() As Long
            Get
                ' The flag is fixed to False here, so callers who need the other reading must use
                ' U101c7(True).
                Return GetFieldlong(Me(Me.dt760_093.U101c7Column), Me.dt760_093.U101c7Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c7Column), value, Me.dt760_093.U101c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c7Column), Me.dt760_093.U101c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c8() As Long
            Get
                ' Same read path as the other pairs: the U101c8 column object is used both to
                ' index the row and to give GetFieldlong its name.
                Return GetFieldlong(Me(Me.dt760_093.U101c8Column), Me.dt760_093.U101c8Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c8Column), value, Me.dt760_093.U101c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c8Column), Me.dt760_093.U101c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The A suffix names a DataColumn of its own, U101c8AColumn. This pair reads and writes
        ''' that column, not U101c8.
        ''' </summary>
        Public Property U101c8A() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c8AColumn), Me.dt760_093.U101c8AColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c8AColumn), value, Me.dt760_093.U101c8AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c8A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c8AColumn), Me.dt760_093.U101c8AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The B variant repeats the pattern with U101c8BColumn, so U101c8, U101c8A and U101c8B
        ''' each hold a value of their own in the row.
        ''' </summary>
        Public Property U101c8B() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c8BColumn), Me.dt760_093.U101c8BColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c8BColumn), value, Me.dt760_093.U101c8BColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c8B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c8BColumn), Me.dt760_093.U101c8BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c9() As Long
            Get
                ' Reads U101c9 with the flag fixed to False. Its overload below uses the caller's
                ' flag instead.
                Return GetFieldlong(Me(Me.dt760_093.U101c9Column), Me.dt760_093.U101c9Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c9Column), value, Me.dt760_093.U101c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c9Column), Me.dt760_093.U101c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Like U101c8A, this pair works only on U101c9AColumn and doesn't touch U101c9.
        ''' </summary>
        Public Property U101c9A() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c9AColumn), Me.dt760_093.U101c9AColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c9AColumn), value, Me.dt760_093.U101c9AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c9A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c9AColumn), Me.dt760_093.U101c9AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c10() As Long
            Get
                ' From U101c10 through U101c14 the pairs have no suffix variants. Each one reads
                ' its own column with False here, or with the caller's flag in the overload.
                Return GetFieldlong(Me(Me.dt760_093.U101c10Column), Me.dt760_093.U101c10Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c10Column), value, Me.dt760_093.U101c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c10Column), Me.dt760_093.U101c10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c11() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c11Column), Me.dt760_093.U101c11Column.ColumnName, False)
            End Get
            Set
                ' Writes U101c11 through SetField. With Option Strict Off, a value of another
                ' numeric type can be given and is converted to Long on the way in.
                SetField(Me(Me.dt760_093.U101c11Column), value, Me.dt760_093.U101c11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c11Column), Me.dt760_093.U101c11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c12() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c12Column), Me.dt760_093.U101c12Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c12Column), value, Me.dt760_093.U101c12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c12(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes to GetFieldlong, so the same stored value can come back
                ' in either of GetFieldlong's two modes.
                Return GetFieldlong(Me(Me.dt760_093.U101c12Column), Me.dt760_093.U101c12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c13() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c13Column), Me.dt760_093.U101c13Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c13Column), value, Me.dt760_093.U101c13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c13Column), Me.dt760_093.U101c13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c14() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c14Column), Me.dt760_093.U101c14Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c14Column), value, Me.dt760_093.U101c14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c14Column), Me.dt760_093.U101c14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GetFieldString takes no flag, so this column has no read-only overload. Reads and writes
        ''' both go through this one property.
        ''' </summary>
        Public Property U101c15() As String
            Get
                Return GetFieldString(Me(Me.dt760_093.U101c15Column), Me.dt760_093.U101c15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The check compares against the entries of the pipe-separated list, so only a single
                ' space or one letter from A to N passes. A Nothing value skips the check and
                ' clears the column.
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F|G|H|I|J|K|L|M|N".Split("|"c).Contains(value.ToString) Then
                    ' The list comparison is case-sensitive and exact. "C" passes, while "c", "AB"
                    ' and an empty string all reach this dialog. MsgBox is modal and blocks the
                    ' calling thread until the user closes it, and the Italian message repeats the
                    ' rejected value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U101c15 della tabella 760_093", value.ToString))
                    ' Leaving here skips SetField, so the column keeps bridator previous value and the
                    ' row is not modified by the rejected assignment.
                    Exit Property
                End If
                ' Reached for an accepted code or for Nothing. From here the write takes the same
                ' SetField path as the numeric columns.
                SetField(Me(Me.dt760_093.U101c15Column), value, Me.dt760_093.U101c15Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' U101c16 and bridator A and B variants follow the same read and write pair as the other
        ''' numeric columns. The string column U101c15 sits between them in the file.
        ''' </summary>
        Public Property U101c16() As Long
            Get
                ' The flag is fixed to False, so reading U101c16 gives the same result as
                ' U101c16(False).
                Return GetFieldlong(Me(Me.dt760_093.U101c16Column), Me.dt760_093.U101c16Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c16Column), value, Me.dt760_093.U101c16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c16Column), Me.dt760_093.U101c16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c16A() As Long
            Get
                ' Reads U101c16AColumn, which is a different column from U101c16 in the same row.
                Return GetFieldlong(Me(Me.dt760_093.U101c16AColumn), Me.dt760_093.U101c16AColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c16AColumn), value, Me.dt760_093.U101c16AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c16A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c16AColumn), Me.dt760_093.U101c16AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c16B() As Long
            Get
                ' The B variant reads U101c16BColumn with the flag fixed to False.
                Return GetFieldlong(Me(Me.dt760_093.U101c16BColumn), Me.dt760_093.U101c16BColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c16BColumn), value, Me.dt760_093.U101c16BColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c16B(ByVal bolNegative As Boolean) As Long
            Get
                ' Gives U101c16B with the caller's flag and has no setter, so assignments must go
                ' through the parameterless U101c16B.
                Return GetFieldlong(Me(Me.dt760_093.U101c16BColumn), Me.dt760_093.U101c16BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c17() As Long
            Get
                ' U101c17 has an A variant but no B one here. The pair follows the same
                ' GetFieldlong read with False.
                Return GetFieldlong(Me(Me.dt760_093.U101c17Column), Me.dt760_093.U101c17Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c17Column), value, Me.dt760_093.U101c17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c17Column), Me.dt760_093.U101c17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c17A() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c17AColumn), Me.dt760_093.U101c17AColumn.ColumnName, False)
            End Get
            Set
                ' Writes U101c17AColumn through SetField with that column's name, without changing
                ' U101c17's column object.
                SetField(Me(Me.dt760_093.U101c17AColumn), value, Me.dt760_093.U101c17AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c17A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c17AColumn), Me.dt760_093.U101c17AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c18() As Long
            Get
                ' U101c18 reads its column with the flag fixed to False, like the other
                ' parameterless getters.
                Return GetFieldlong(Me(Me.dt760_093.U101c18Column), Me.dt760_093.U101c18Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c18Column), value, Me.dt760_093.U101c18Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c18(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes the caller's flag through for U101c18, and like every overload of this
                ' kind it has no setter.
                Return GetFieldlong(Me(Me.dt760_093.U101c18Column), Me.dt760_093.U101c18Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' U101c19 keeps the same read and write shape. Its getter fixes the flag to False and its
        ''' setter hands the value to SetField with the U101c19 column and its name.
        ''' </summary>
        Public Property U101c19() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c19Column), Me.dt760_093.U101c19Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_093.U101c19Column), value, Me.dt760_093.U101c19Column.ColumnName)
            End Set
        End Property
                
    End Class
    
End Class
