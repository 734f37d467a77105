' Exposes numbered pairs of code and value columns, 34 to 47, as named properties on a typed data
' row, and forwards every read and write to the GetFieldString, GetFieldlong and SetField helpers
' inherited from DataRowBase. Each accessor finds its cell through the row indexer using a column
' object taken from dt760_044, and also passes that column's name. Value columns come in two
' forms: a read-write property with no parameters, and a read-only overload that passes a Boolean
' flag on to GetFieldlong. The properties keep no state of their own, so they can be called in any
' order.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload for column 34. It only passes bolNegative on to the three-argument
        ''' GetFieldlong, so whatever the flag changes in the returned Long is decided there and not
        ''' in this property. VB picks between overloaded properties by their argument list, so
        ''' passing an argument selects this form.
        ''' </summary>
        Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                ' The raw cell goes to the helper exactly as the indexer returns it, so any
                ' conversion to Long, and any handling of an empty cell, happens inside
                ' GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal34Column), Me.dt760_044.VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter returns whatever GetFieldString makes of the cell, so the treatment of a null
        ''' or DBNull cell is set by that helper and not by this property.
        ''' </summary>
        Public Property VarDimCod35() As String
            Get
                ' The cell is found by passing the column object to the row indexer rather than
                ' bridator name. The name is still passed separately, so the helper receives both the
                ' raw cell value and the column name.
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod35Column), Me.dt760_044.VarDimCod35Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This writes only the code column and leaves VarDimVal35 unchanged. A code and
                ' bridator value are stored independently, so a caller that changes one must set the
                ' other to keep the pair matching.
                Me.SetField(Me(Me.dt760_044.VarDimCod35Column), value, Me.dt760_044.VarDimCod35Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-write form for column 35. The setter stores a VB Long, a 64-bit
        ''' integer, and the getter reads through the two-argument GetFieldlong, without the flag
        ''' that the overload below adds.
        ''' </summary>
        Public Property VarDimVal35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal35Column), Me.dt760_044.VarDimVal35Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' SetField is given the same column object that the getter indexes by, so a later
                ' read sees this write only while both accessors name VarDimVal35Column.
                Me.SetField(Me(Me.dt760_044.VarDimVal35Column), value, Me.dt760_044.VarDimVal35Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload declares only Get, so it cannot be assigned. For example, row.VarDimVal35
        ''' = 5 compiles and goes to the setter above, while row.VarDimVal35(True) = 5 is rejected
        ''' by the compiler.
        ''' </summary>
        Public ReadOnly Property VarDimVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal35Column), Me.dt760_044.VarDimVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From 36 to 46 each number repeats the same group: a code property, a read-write value
        ''' property and a read-only flagged overload, all tied to that number's columns in
        ''' dt760_044.
        ''' </summary>
        Public Property VarDimCod36() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod36Column), Me.dt760_044.VarDimCod36Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod36Column), value, Me.dt760_044.VarDimCod36Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal36() As Long
            Get
                ' Both accessors depend on dt760_044 exposing VarDimVal36Column, because the row
                ' is indexed by the column object rather than by a name lookup.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal36Column), Me.dt760_044.VarDimVal36Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal36Column), value, Me.dt760_044.VarDimVal36Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read may return a different Long from the parameterless VarDimVal36 for the
        ''' same cell, depending on what GetFieldlong does with bolNegative.
        ''' </summary>
        Public ReadOnly Property VarDimVal36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal36Column), Me.dt760_044.VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod37() As String
            Get
                ' The column name passed as the second argument is read from the same column
                ' object as the cell, so the two always refer to one column.
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod37Column), Me.dt760_044.VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod37Column), value, Me.dt760_044.VarDimCod37Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal37Column), Me.dt760_044.VarDimVal37Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' The value written here is the one that VarDimVal37 and VarDimVal37(flag) both
                ' read back, because all three accessors use the same column.
                Me.SetField(Me(Me.dt760_044.VarDimVal37Column), value, Me.dt760_044.VarDimVal37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal37Column), Me.dt760_044.VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod38() As String
            Get
                ' The code for 38 is read independently of VarDimVal38. Reading one does not check
                ' or load the other.
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod38Column), Me.dt760_044.VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod38Column), value, Me.dt760_044.VarDimCod38Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal38Column), Me.dt760_044.VarDimVal38Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal38Column), value, Me.dt760_044.VarDimVal38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for 38 keeps the same form as the others: the flag is the third
        ''' argument and the column is found by object.
        ''' </summary>
        Public ReadOnly Property VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal38Column), Me.dt760_044.VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each property must use the column with bridator own number in every accessor. If a block is
        ''' copied and only the property name is changed, it keeps reading and writing the earlier
        ''' field's column without any error.
        ''' </summary>
        Public Property VarDimCod40() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod40Column), Me.dt760_044.VarDimCod40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod40Column), value, Me.dt760_044.VarDimCod40Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal40() As Long
            Get
                ' The getter and setter of VarDimVal40 must both use VarDimVal40Column, or a value
                ' that is written would not be the one that is read.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal40Column), Me.dt760_044.VarDimVal40Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal40Column), value, Me.dt760_044.VarDimVal40Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing a flag selects this read-only overload instead of the property above. Assigning
        ''' requires calling without an argument.
        ''' </summary>
        Public ReadOnly Property VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal40Column), Me.dt760_044.VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod41Column), Me.dt760_044.VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This assignment goes straight through SetField, and this property does not check
                ' the string. Any limit on length or content comes from the helper or from the
                ' column definition.
                Me.SetField(Me(Me.dt760_044.VarDimCod41Column), value, Me.dt760_044.VarDimCod41Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal41() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal41Column), Me.dt760_044.VarDimVal41Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal41Column), value, Me.dt760_044.VarDimVal41Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads column 41 with the caller's flag. Calls with no flag go to the
                ' parameterless form, which uses the two-argument helper.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal41Column), Me.dt760_044.VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod42Column), Me.dt760_044.VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod42Column), value, Me.dt760_044.VarDimCod42Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal42() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal42Column), Me.dt760_044.VarDimVal42Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Column 42's value setter passes the Long unchanged. Any range limit beyond that
                ' of Long would come from SetField or the column type.
                Me.SetField(Me(Me.dt760_044.VarDimVal42Column), value, Me.dt760_044.VarDimVal42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal42Column), Me.dt760_044.VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod43() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod43Column), Me.dt760_044.VarDimCod43Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting code 43 changes only its own column. The number 43 in the property name
                ' and the number in the column name must stay the same.
                Me.SetField(Me(Me.dt760_044.VarDimCod43Column), value, Me.dt760_044.VarDimCod43Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal43() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal43Column), Me.dt760_044.VarDimVal43Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal43Column), value, Me.dt760_044.VarDimVal43Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                ' A flagged read of column 43 goes to GetFieldlong, which receives the flag
                ' together with the cell and the column name.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal43Column), Me.dt760_044.VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod44() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod44Column), Me.dt760_044.VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod44Column), value, Me.dt760_044.VarDimCod44Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal44Column), Me.dt760_044.VarDimVal44Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' Writing VarDimVal44 leaves VarDimCod44 as it was, so a caller that updates both
                ' must make two assignments.
                Me.SetField(Me(Me.dt760_044.VarDimVal44Column), value, Me.dt760_044.VarDimVal44Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal44Column), Me.dt760_044.VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod45() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod45Column), Me.dt760_044.VarDimCod45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The code for 45 is written by column object, so renaming the column name would
                ' not affect this lookup. Only the name argument would change.
                Me.SetField(Me(Me.dt760_044.VarDimCod45Column), value, Me.dt760_044.VarDimCod45Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal45Column), Me.dt760_044.VarDimVal45Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal45Column), value, Me.dt760_044.VarDimVal45Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal45(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged overload for 45 adds nothing beyond the flag that it passes on.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal45Column), Me.dt760_044.VarDimVal45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod46() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod46Column), Me.dt760_044.VarDimCod46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_044.VarDimCod46Column), value, Me.dt760_044.VarDimCod46Column.ColumnName)
            End Set
        End Property

        Public Property VarDimVal46() As Long
            Get
                ' The getter and the flagged overload below both read VarDimVal46Column. They
                ' differ only in the helper overload they call.
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal46Column), Me.dt760_044.VarDimVal46Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_044.VarDimVal46Column), value, Me.dt760_044.VarDimVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal46Column), Me.dt760_044.VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarDimCod47() As String
            Get
                ' The code for 47 is read the same way as the other codes, through GetFieldString
                ' with the cell and its column name.
                Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod47Column), Me.dt760_044.VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' As in every setter here, SetField receives the column's cell, then the new
                ' value, then the column name. This is the same order the getters use when calling
                ' their helpers.
                Me.SetField(Me(Me.dt760_044.VarDimCod47Column), value, Me.dt760_044.VarDimCod47Column.ColumnName)
            End Set
        End Property

    End Class

End Class
