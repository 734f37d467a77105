Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The Comp_B properties all follow one pattern. Each binds to bridator column through the
        ''' table's column object, not by position. A new component therefore needs a matching
        ''' Comp_BxxColumn property on _BIL_088DataTable.
        ''' </summary>
        Public Property Comp_B08() As String
            Get
                ' Me(column) reads the row's current value. On a row whose state is Deleted, this
                ' throws DeletedRowInaccessibleException before the helper runs. The setters read
                ' the current cell in the same way, so they fail on a deleted row too.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B08Column), Me.dtBIL_088.Comp_B08Column.ColumnName)
            End Get
            Set
                ' The setter passes SetField three things: the cell's current value, the new value
                ' and the column's name. The current value is read before SetField is entered, so
                ' it is the value as it stood before this assignment.
                Me.SetField(Me(Me.dtBIL_088.Comp_B08Column), value, Me.dtBIL_088.Comp_B08Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, a number assigned to this String property is converted on the
        ''' way in, so Comp_B09 = 5 hands "5" to SetField. Assigning Nothing hands Nothing to
        ''' SetField, and what gets stored then is left to that helper.
        ''' </summary>
        Public Property Comp_B09() As String
            Get
                ' Each getter names the column twice, once to fetch the cell and once for its
                ' ColumnName. Both must refer to the same column, or the helper receives one
                ' column's value under another column's name.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B09Column), Me.dtBIL_088.Comp_B09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Comp_B09Column), value, Me.dtBIL_088.Comp_B09Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B11() As String
            Get
                ' Only the column object chooses the cell; the name string goes to the helper
                ' alone. Renaming the DataColumn therefore changes the text passed, but not which
                ' value comes back.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B11Column), Me.dtBIL_088.Comp_B11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Comp_B11Column), value, Me.dtBIL_088.Comp_B11Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B12Column), Me.dtBIL_088.Comp_B12Column.ColumnName)
            End Get
            Set
                ' When a new accessor is made by copying this one, all four Comp_B12Column
                ' references in the getter and setter must change. If the setter still points at
                ' the old column, it writes to the wrong cell while the getter reads the right
                ' one.
                Me.SetField(Me(Me.dtBIL_088.Comp_B12Column), value, Me.dtBIL_088.Comp_B12Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B13() As String
            Get
                ' The property returns whatever GetFieldString gives back and does no trimming or
                ' defaulting itself. Any handling of DBNull or empty text happens inside that
                ' helper.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B13Column), Me.dtBIL_088.Comp_B13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Comp_B13Column), value, Me.dtBIL_088.Comp_B13Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B14() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B14Column), Me.dtBIL_088.Comp_B14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Comp_B14Column), value, Me.dtBIL_088.Comp_B14Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B15() As String
            Get
                ' Each read runs the row indexer again, and the row object caches no copy. A read
                ' after a SetField or after RejectChanges sees the cell as it is at that moment.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B15Column), Me.dtBIL_088.Comp_B15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Comp_B15Column), value, Me.dtBIL_088.Comp_B15Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Declared after Comp_B15. Because binding is by column object, declaration order has no
        ''' effect on which column is read or written.
        ''' </summary>
        Public Property Comp_B10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B10Column), Me.dtBIL_088.Comp_B10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Comp_B10Column), value, Me.dtBIL_088.Comp_B10Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The error codes are Short, so only values from -32768 to 32767 fit. With Option Strict
        ''' Off, assigning an Integer still compiles. A value outside that range then throws
        ''' OverflowException at the assignment.
        ''' </summary>
        Public Property Erro_N01() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N01Column), Me.dtBIL_088.Erro_N01Column.ColumnName)
            End Get
            Set
                ' The conversion to Short happens at the call site, before this setter body runs.
                ' By the time SetField is called, value is already a valid Short, so the helper
                ' never sees an out-of-range number from this property.
                Me.SetField(Me(Me.dtBIL_088.Erro_N01Column), value, Me.dtBIL_088.Erro_N01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Filler13 is a Short like the error codes around it and accepts the same conversions.
        ''' With Option Strict Off, assigning 2.5 stores 2 and assigning 3.5 stores 4, because
        ''' narrowing to Short rounds halves to the even neighbour.
        ''' </summary>
        Public Property Filler13() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Filler13Column), Me.dtBIL_088.Filler13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Filler13Column), value, Me.dtBIL_088.Filler13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A String assigned here is converted numerically. "12" becomes 12, while text that is not
        ''' a number throws InvalidCastException before SetField is reached.
        ''' </summary>
        Public Property Erro_N02() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N02Column), Me.dtBIL_088.Erro_N02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N02Column), value, Me.dtBIL_088.Erro_N02Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N03() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N03Column), Me.dtBIL_088.Erro_N03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N03Column), value, Me.dtBIL_088.Erro_N03Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Erro_N96 and Erro_N98 sit between N03 and N04. Position in the class does not change the
        ''' column mapping.
        ''' </summary>
        Public Property Erro_N96() As Short
            Get
                ' The property type is Short rather than Short?, so this getter alone cannot tell
                ' a caller whether the cell holds DBNull. Checking for that needs the row's IsNull
                ' on Erro_N96Column.
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N96Column), Me.dtBIL_088.Erro_N96Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N96Column), value, Me.dtBIL_088.Erro_N96Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N98() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N98Column), Me.dtBIL_088.Erro_N98Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N98Column), value, Me.dtBIL_088.Erro_N98Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N04() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N04Column), Me.dtBIL_088.Erro_N04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N04Column), value, Me.dtBIL_088.Erro_N04Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N06() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N06Column), Me.dtBIL_088.Erro_N06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N06Column), value, Me.dtBIL_088.Erro_N06Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N05() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N05Column), Me.dtBIL_088.Erro_N05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N05Column), value, Me.dtBIL_088.Erro_N05Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N07() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N07Column), Me.dtBIL_088.Erro_N07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N07Column), value, Me.dtBIL_088.Erro_N07Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N08() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N08Column), Me.dtBIL_088.Erro_N08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N08Column), value, Me.dtBIL_088.Erro_N08Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N09() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N09Column), Me.dtBIL_088.Erro_N09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N09Column), value, Me.dtBIL_088.Erro_N09Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N10Column), Me.dtBIL_088.Erro_N10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N10Column), value, Me.dtBIL_088.Erro_N10Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N11() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N11Column), Me.dtBIL_088.Erro_N11Column.ColumnName)
            End Get
            Set
                ' Assigning the value the cell already holds still calls SetField. Skipping
                ' unchanged values, if it happens at all, would have to happen inside that helper.
                Me.SetField(Me(Me.dtBIL_088.Erro_N11Column), value, Me.dtBIL_088.Erro_N11Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N12() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N12Column), Me.dtBIL_088.Erro_N12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N12Column), value, Me.dtBIL_088.Erro_N12Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N13() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N13Column), Me.dtBIL_088.Erro_N13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N13Column), value, Me.dtBIL_088.Erro_N13Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N14() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N14Column), Me.dtBIL_088.Erro_N14Column.ColumnName)
            End Get
            Set
                ' Erro_N14 = Nothing converts Nothing to 0 and passes 0 to SetField, so this
                ' setter cannot store DBNull. Clearing the cell to null has to go through the row
                ' itself, for example Me(column) = DBNull.Value.
                Me.SetField(Me(Me.dtBIL_088.Erro_N14Column), value, Me.dtBIL_088.Erro_N14Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N15() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N15Column), Me.dtBIL_088.Erro_N15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Erro_N15Column), value, Me.dtBIL_088.Erro_N15Column.ColumnName)
            End Set
        End Property
        
        Public Property Erro_N16() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_088.Erro_N16Column), Me.dtBIL_088.Erro_N16Column.ColumnName)
            End Get
            Set
                ' Each setter writes a single column. Updating several error codes means calling
                ' the setters one after another, and if a later one throws, the earlier ones have
                ' already made their SetField calls. Undoing them then depends on the row being in
                ' an edit the caller can cancel.
                Me.SetField(Me(Me.dtBIL_088.Erro_N16Column), value, Me.dtBIL_088.Erro_N16Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
