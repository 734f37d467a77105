' Exposes typed Long accessors on the rows of the ds760_110 data set, each bound to one column of
' dt760_110. Every accessor hands its work to the base row class. Getters call GetFieldlong with
' the row's stored value for the column, the column's name and a bolNegative flag. Setters call
' SetField with the stored value, the new Long and the name. Each column has two members with the
' same name: a read-write property that always passes False, and a read-only overload that lets
' the caller choose the flag. No member here keeps state of its own beyond the row's column
' values, so reads and writes need no set order.
Imports System.Math
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_110
    Inherits DataSetBase

    Partial Public Class _760_110Row
        Inherits DataRowBase

        ''' <summary>
        ''' In the parameterless form the getter fixes the flag at False, so NumCapi35 and
        ''' NumCapi35(False) return the same value. Only this form can be assigned.
        ''' </summary>
        Public Property NumCapi35() As Long
            Get
                ' Me(column) supplies the raw stored value, and the column's own ColumnName is
                ' passed alongside, so renaming the column in the table needs no change here.
                Return GetFieldlong(Me(dt760_110.NumCapi35Column), dt760_110.NumCapi35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current stored value goes in with the new Value and the name; any comparison
                ' or conversion between them is left to SetField in the base class.
                Me.SetField(Me(dt760_110.NumCapi35Column), Value, dt760_110.NumCapi35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload differs from the property above only by its Boolean parameter.
        ''' It has no setter, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property NumCapi35(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed unchanged to the base reader. This class adds no handling of
                ' bridator own for negative or empty values.
                Return GetFieldlong(Me(dt760_110.NumCapi35Column), dt760_110.NumCapi35Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each numbered count has an N counterpart backed by bridator own column. This row reads and
        ''' writes the two independently and never keeps one in step with the other.
        ''' </summary>
        Public Property NumCapiN35() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN35Column), dt760_110.NumCapiN35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN35Column), Value, dt760_110.NumCapiN35Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The N column takes its own flag at read time, so a caller may read NumCapi35 with True
        ''' and NumCapiN35 with False without either call affecting the other.
        ''' </summary>
        Public ReadOnly Property NumCapiN35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN35Column), dt760_110.NumCapiN35Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Counts 13 to 17 are interleaved with 35 to 39 in the order 35, 13, 36, 14 and so on. The
        ''' order carries no logic, since every accessor finds its column by object, not by
        ''' position.
        ''' </summary>
        Public Property NumCapi13() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi13Column), dt760_110.NumCapi13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi13Column), Value, dt760_110.NumCapi13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi13Column), dt760_110.NumCapi13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N pair for 13 is built exactly like the 35 pair, so any change to the read or write
        ''' path must be repeated in every accessor of this row.
        ''' </summary>
        Public Property NumCapiN13() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN13Column), dt760_110.NumCapiN13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN13Column), Value, dt760_110.NumCapiN13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN13Column), dt760_110.NumCapiN13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi36() As Long
            Get
                ' The getter passes Me(column) rather than the column alone, so GetFieldlong works
                ' on the value as stored at call time. Nothing here caches it between reads.
                Return GetFieldlong(Me(dt760_110.NumCapi36Column), dt760_110.NumCapi36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter does no range check of its own; any Long, zero or negative included,
                ' is handed to SetField unchanged.
                Me.SetField(Me(dt760_110.NumCapi36Column), Value, dt760_110.NumCapi36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi36(ByVal bolNegative As Boolean) As Long
            Get
                ' A True flag can only reach GetFieldlong through this overload. A caller wanting
                ' that behaviour on NumCapi36 must use this form rather than the property.
                Return GetFieldlong(Me(dt760_110.NumCapi36Column), dt760_110.NumCapi36Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN36() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN36Column), dt760_110.NumCapiN36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN36Column), Value, dt760_110.NumCapiN36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN36(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN36Column), dt760_110.NumCapiN36Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi14() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi14Column), dt760_110.NumCapi14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and the column name both come from the same dt760_110 member,
                ' so the two arguments stay in step unless that member itself changes.
                Me.SetField(Me(dt760_110.NumCapi14Column), Value, dt760_110.NumCapi14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi14Column), dt760_110.NumCapi14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN14() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN14Column), dt760_110.NumCapiN14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN14Column), Value, dt760_110.NumCapiN14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN14Column), dt760_110.NumCapiN14Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi37() As Long
            Get
                ' Traced for NumCapi37, the getter becomes GetFieldlong(Me(NumCapi37Column),
                ' NumCapi37Column.ColumnName, False); reading NumCapi37(True) changes only the
                ' last argument, to True.
                Return GetFieldlong(Me(dt760_110.NumCapi37Column), dt760_110.NumCapi37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi37Column), Value, dt760_110.NumCapi37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi37Column), dt760_110.NumCapi37Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN37() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN37Column), dt760_110.NumCapiN37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN37Column), Value, dt760_110.NumCapiN37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN37Column), dt760_110.NumCapiN37Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi15() As Long
            Get
                ' Reading and writing use the same column object, so a value assigned through
                ' NumCapi15 is read back from that same column by both of its getters.
                Return GetFieldlong(Me(dt760_110.NumCapi15Column), dt760_110.NumCapi15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi15Column), Value, dt760_110.NumCapi15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi15Column), dt760_110.NumCapi15Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN15() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN15Column), dt760_110.NumCapiN15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN15Column), Value, dt760_110.NumCapiN15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN15Column), dt760_110.NumCapiN15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Adding a further count means copying one such block and changing the column reference in
        ''' all four calls together. A mismatched reference would read one column while reporting
        ''' another column's name.
        ''' </summary>
        Public Property NumCapi38() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi38Column), dt760_110.NumCapi38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi38Column), Value, dt760_110.NumCapi38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi38(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi38Column), dt760_110.NumCapi38Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN38() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN38Column), dt760_110.NumCapiN38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN38Column), Value, dt760_110.NumCapiN38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN38(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN38Column), dt760_110.NumCapiN38Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi16() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi16Column), dt760_110.NumCapi16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the stored value read just before the write, so the old and
                ' new values for NumCapi16Column are both at hand inside that call.
                Me.SetField(Me(dt760_110.NumCapi16Column), Value, dt760_110.NumCapi16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi16Column), dt760_110.NumCapi16Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN16() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN16Column), dt760_110.NumCapiN16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN16Column), Value, dt760_110.NumCapiN16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN16Column), dt760_110.NumCapiN16Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapi39() As Long
            Get
                ' No cross-column work happens here. The value returned for NumCapi39 depends only
                ' on NumCapi39Column and the flag, never on NumCapi17 or the N columns around it.
                Return GetFieldlong(Me(dt760_110.NumCapi39Column), dt760_110.NumCapi39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi39Column), Value, dt760_110.NumCapi39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi39Column), dt760_110.NumCapi39Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NumCapiN39() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN39Column), dt760_110.NumCapiN39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapiN39Column), Value, dt760_110.NumCapiN39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapiN39Column), dt760_110.NumCapiN39Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last accessor pair of the row. Like the others, it pairs a read-write
        ''' property with a read-only overload that takes a flag.
        ''' </summary>
        Public Property NumCapi17() As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi17Column), dt760_110.NumCapi17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_110.NumCapi17Column), Value, dt760_110.NumCapi17Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload is read-only, so code that reads NumCapi17 with a chosen flag and then
        ''' stores a result must assign through NumCapi17 without arguments.
        ''' </summary>
        Public ReadOnly Property NumCapi17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_110.NumCapi17Column), dt760_110.NumCapi17Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
