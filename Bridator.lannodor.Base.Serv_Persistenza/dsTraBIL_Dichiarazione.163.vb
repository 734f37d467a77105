' Exposes the columns of one row of the BIL_088 table as typed properties: five String properties
' named CompC and the remaining Short properties named ErroC. Each getter reads the row's cell for
' its column through the row indexer, then passes that raw value and the column's name to a typed
' helper inherited from the base row class, which produces the returned value. Each setter passes
' the same cell, the new value and the column name to SetField. Reads and writes therefore take
' one path per column. The properties keep no state of their own, and every call goes to the row's
' stored data.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each property names bridator column four times, twice in the getter and twice in the setter.
        ''' When a block is copied for a new column, all four must be changed, or the new property
        ''' will read or write the previous column.
        ''' </summary>
        Public Property CompC_N88() As String
            Get
                ' The cell is fetched with Me(column) before the helper runs, so the helper
                ' receives the stored value rather than looking it up itself. The name argument is
                ' read from the same column object at run time, not written as a literal, so the
                ' name and the cell passed together always belong to one column.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N88Column), Me.dtBIL_088.CompC_N88Column.ColumnName)
            End Get
            Set
                ' value is the setter's implicit parameter, already typed as String here. SetField
                ' gets the cell as it stands before the write, then the new value, then the column
                ' name. Edits to any block must keep that argument order, since every property in
                ' the class relies on it.
                Me.SetField(Me(Me.dtBIL_088.CompC_N88Column), value, Me.dtBIL_088.CompC_N88Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N89 uses the same getter and setter shape as CompC_N88. Only the ...Column member
        ''' it names makes it a different property, so the two blocks differ in nothing else.
        ''' </summary>
        Public Property CompC_N89() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N89Column), Me.dtBIL_088.CompC_N89Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N89Column), value, Me.dtBIL_088.CompC_N89Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The CompC numbering goes 88, 89, 91 and then back to 59 and 60. Each block stands alone
        ''' and refers to its column directly, so neither the gaps nor the order affect which cell
        ''' is read or written.
        ''' </summary>
        Public Property CompC_N91() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N91Column), Me.dtBIL_088.CompC_N91Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N91Column), value, Me.dtBIL_088.CompC_N91Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N59() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N59Column), Me.dtBIL_088.CompC_N59Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N59Column), value, Me.dtBIL_088.CompC_N59Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N60() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N60Column), Me.dtBIL_088.CompC_N60Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N60Column), value, Me.dtBIL_088.CompC_N60Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From here to the end, every property is Short. A caller assigning an Integer outside
        ''' -32768 to 32767 gets an OverflowException from the conversion to Short before the setter
        ''' body runs, so SetField never sees an out-of-range number.
        ''' </summary>
        Public Property ErroC_N01() As Short
            Get
                ' GetFieldShort is used here, not GetFieldString. The helper has to agree with the
                ' Short return type, so a property that changes type needs both bridator getter helper
                ' and bridator declared type updated together.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N01Column), Me.dtBIL_088.ErroC_N01Column.ColumnName)
            End Get
            Set
                ' The Short value goes to the same SetField name used by the String properties, so
                ' only the getter helper changes with the type. For example, changing ErroC_N01 to
                ' Integer would need a different getter helper and declared type, while this
                ' setter line could stay as it is.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N01Column), value, Me.dtBIL_088.ErroC_N01Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N02() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N02Column), Me.dtBIL_088.ErroC_N02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N02Column), value, Me.dtBIL_088.ErroC_N02Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N03() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N03Column), Me.dtBIL_088.ErroC_N03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N03Column), value, Me.dtBIL_088.ErroC_N03Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N04() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N04Column), Me.dtBIL_088.ErroC_N04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N04Column), value, Me.dtBIL_088.ErroC_N04Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ErroC_N06 is declared ahead of ErroC_N05. Declaration order has no effect on which
        ''' column is used, because each accessor names bridator column explicitly.
        ''' </summary>
        Public Property ErroC_N06() As Short
            Get
                ' Although N06 is declared first, its getter and setter name only ErroC_N06Column.
                ' Moving the block next to N05 would leave the data it reaches unchanged.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N06Column), Me.dtBIL_088.ErroC_N06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N06Column), value, Me.dtBIL_088.ErroC_N06Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N05() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N05Column), Me.dtBIL_088.ErroC_N05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N05Column), value, Me.dtBIL_088.ErroC_N05Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N07Column), Me.dtBIL_088.ErroC_N07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N07Column), value, Me.dtBIL_088.ErroC_N07Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N08Column), Me.dtBIL_088.ErroC_N08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N08Column), value, Me.dtBIL_088.ErroC_N08Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N09Column), Me.dtBIL_088.ErroC_N09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N09Column), value, Me.dtBIL_088.ErroC_N09Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ErroC_N10 follows the same Short pattern. Reading it twice returns whatever the cell
        ''' holds at each read, because nothing is cached between calls.
        ''' </summary>
        Public Property ErroC_N10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N10Column), Me.dtBIL_088.ErroC_N10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N10Column), value, Me.dtBIL_088.ErroC_N10Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N11Column), Me.dtBIL_088.ErroC_N11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N11Column), value, Me.dtBIL_088.ErroC_N11Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N12() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N12Column), Me.dtBIL_088.ErroC_N12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N12Column), value, Me.dtBIL_088.ErroC_N12Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N13() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N13Column), Me.dtBIL_088.ErroC_N13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N13Column), value, Me.dtBIL_088.ErroC_N13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The ErroC sequence goes from N13 straight to N16 and then to N18. A new column in a gap
        ''' needs its own complete block with its own ...Column reference, since no property derives
        ''' its column from its position or number.
        ''' </summary>
        Public Property ErroC_N16() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N16Column), Me.dtBIL_088.ErroC_N16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N16Column), value, Me.dtBIL_088.ErroC_N16Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N18() As Short
            Get
                ' GetFieldShort receives the stored cell even when the row has never been set for
                ' this column. Whatever the helper returns in that case is what callers of
                ' ErroC_N18 see.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N18Column), Me.dtBIL_088.ErroC_N18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N18Column), value, Me.dtBIL_088.ErroC_N18Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ErroC_N85 sits between N18 and N20 in declaration order. Bridator column comes only from
        ''' ErroC_N85Column, so moving this block does not change what it reads or writes.
        ''' </summary>
        Public Property ErroC_N85() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N85Column), Me.dtBIL_088.ErroC_N85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N85Column), value, Me.dtBIL_088.ErroC_N85Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ErroC_N20 comes after N85 in the declarations but is independent of it. Each getter and
        ''' setter pair here touches exactly one column.
        ''' </summary>
        Public Property ErroC_N20() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N20Column), Me.dtBIL_088.ErroC_N20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N20Column), value, Me.dtBIL_088.ErroC_N20Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N21() As Short
            Get
                ' A write through ErroC_N21 changes only the ErroC_N21 cell. The other properties
                ' keep reading their own cells, whatever the new value is.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N21Column), Me.dtBIL_088.ErroC_N21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N21Column), value, Me.dtBIL_088.ErroC_N21Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N22() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N22Column), Me.dtBIL_088.ErroC_N22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N22Column), value, Me.dtBIL_088.ErroC_N22Column.ColumnName)
            End Set
        End Property
        
        Public Property ErroC_N23() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N23Column), Me.dtBIL_088.ErroC_N23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N23Column), value, Me.dtBIL_088.ErroC_N23Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The numbering skips N24, moving from N23 to N25. As with the other gaps, nothing in the
        ''' class counts or iterates the properties, so the jump has no effect on the code.
        ''' </summary>
        Public Property ErroC_N25() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N25Column), Me.dtBIL_088.ErroC_N25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.ErroC_N25Column), value, Me.dtBIL_088.ErroC_N25Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ErroC_N26 is the last property, and like the others it reads through GetFieldShort on
        ''' the current cell at every call. A value stored into the row by another path, including
        ''' SetField from elsewhere in the row class, is therefore visible on the next read.
        ''' </summary>
        Public Property ErroC_N26() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.ErroC_N26Column), Me.dtBIL_088.ErroC_N26Column.ColumnName)
            End Get
            Set
                ' This setter passes the cell, the Short value and the column name exactly as the
                ' earlier blocks do. A block appended after it should copy this shape and change
                ' all four column references together.
                Me.SetField(Me(Me.dtBIL_088.ErroC_N26Column), value, Me.dtBIL_088.ErroC_N26Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
