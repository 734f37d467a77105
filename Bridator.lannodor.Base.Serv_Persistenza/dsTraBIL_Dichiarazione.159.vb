' Exposes one row of the BIL_088 table in the declaration dataset as String properties named
' RichC_Nxx. Each property finds its column through the row's dtBIL_088 table object and reads the
' current cell with the DataRow indexer. It then passes that cell and the column's name to a
' base-row helper: GetFieldString when reading, SetField when writing. The only state involved is
' the row itself and its dtBIL_088 reference. A row must therefore belong to a table that defines
' every RichC column used here before any of these properties is touched.
Imports Bridator.Framework.Base.Serv_DefBase




Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RichC_N02() As String
            Get
                ' The getter does no conversion itself. It hands GetFieldString the raw object
                ' from the indexer, which for a standard DataRow is DBNull.Value when the cell is
                ' null, together with the column name. Whatever GetFieldString does with null or
                ' non-string content therefore applies in the same way to every property in this
                ' class.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N02Column), Me.dtBIL_088.RichC_N02Column.ColumnName)
            End Get
            Set
                ' Writes go through SetField rather than assigning to the indexer directly.
                ' SetField receives the cell's current value first, the incoming value second and
                ' the column name last. Keep that argument order when a property is added or
                ' edited.
                Me.SetField(Me(Me.dtBIL_088.RichC_N02Column), value, Me.dtBIL_088.RichC_N02Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N03() As String
            Get
                ' The column object and its ColumnName both come from the same dtBIL_088 column.
                ' Renaming a column in the table definition therefore changes the name passed here
                ' without any edit to this accessor.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N03Column), Me.dtBIL_088.RichC_N03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N03Column), value, Me.dtBIL_088.RichC_N03Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N04() As String
            Get
                ' The standard DataRow indexer keyed by a DataColumn raises an error when the
                ' column does not belong to this row's table. dtBIL_088 must be the very table the
                ' row lives in, not another instance with the same schema.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N04Column), Me.dtBIL_088.RichC_N04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N04Column), value, Me.dtBIL_088.RichC_N04Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Declaration order does not follow the numeric suffix: N06 comes before N05, N85 after
        ''' N18 and N90 after N27. Some numbers, such as N14, N17 and N19, have no property at all,
        ''' so find a field by bridator name rather than by bridator position in this file.
        ''' </summary>
        Public Property RichC_N06() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N06Column), Me.dtBIL_088.RichC_N06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N06Column), value, Me.dtBIL_088.RichC_N06Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N05() As String
            Get
                ' N05 is declared after N06 only in source order. Properties are bound by column
                ' object, not by position, so reordering the declarations does not change which
                ' cell is read or written.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N05Column), Me.dtBIL_088.RichC_N05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N05Column), value, Me.dtBIL_088.RichC_N05Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N07() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N07Column), Me.dtBIL_088.RichC_N07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N07Column), value, Me.dtBIL_088.RichC_N07Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N08() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N08Column), Me.dtBIL_088.RichC_N08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N08Column), value, Me.dtBIL_088.RichC_N08Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N09() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N09Column), Me.dtBIL_088.RichC_N09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N09Column), value, Me.dtBIL_088.RichC_N09Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N10() As String
            Get
                ' To add a column, copy a pair such as this one and change all four column
                ' references together. A getter and setter pointing at different columns would
                ' read one cell and write another, and nothing here would report the mismatch.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N10Column), Me.dtBIL_088.RichC_N10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N10Column), value, Me.dtBIL_088.RichC_N10Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N11() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N11Column), Me.dtBIL_088.RichC_N11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N11Column), value, Me.dtBIL_088.RichC_N11Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N12Column), Me.dtBIL_088.RichC_N12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N12Column), value, Me.dtBIL_088.RichC_N12Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N13() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N13Column), Me.dtBIL_088.RichC_N13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N13Column), value, Me.dtBIL_088.RichC_N13Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N16() As String
            Get
                ' The numbering also skips N15 between N13 and N16, N24 between N23 and N25, and
                ' N29 between N28 and N30. A missing property does not, by itself, show whether
                ' dtBIL_088 has a column with that number.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N16Column), Me.dtBIL_088.RichC_N16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N16Column), value, Me.dtBIL_088.RichC_N16Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N18Column), Me.dtBIL_088.RichC_N18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N18Column), value, Me.dtBIL_088.RichC_N18Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N85() As String
            Get
                ' Like every property here, N85 is typed as String, so callers always receive text
                ' through this accessor. Any conversion from the column's stored value is left to
                ' GetFieldString.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N85Column), Me.dtBIL_088.RichC_N85Column.ColumnName)
            End Get
            Set
                ' The value is typed String before it reaches SetField. A caller that wants to
                ' clear the cell must pass Nothing or an empty string, and how either is stored is
                ' decided by SetField, not by this accessor.
                Me.SetField(Me(Me.dtBIL_088.RichC_N85Column), value, Me.dtBIL_088.RichC_N85Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N20Column), Me.dtBIL_088.RichC_N20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N20Column), value, Me.dtBIL_088.RichC_N20Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N21() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N21Column), Me.dtBIL_088.RichC_N21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N21Column), value, Me.dtBIL_088.RichC_N21Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N22Column), Me.dtBIL_088.RichC_N22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N22Column), value, Me.dtBIL_088.RichC_N22Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N23() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N23Column), Me.dtBIL_088.RichC_N23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N23Column), value, Me.dtBIL_088.RichC_N23Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N25() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N25Column), Me.dtBIL_088.RichC_N25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N25Column), value, Me.dtBIL_088.RichC_N25Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N26() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N26Column), Me.dtBIL_088.RichC_N26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N26Column), value, Me.dtBIL_088.RichC_N26Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N27() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N27Column), Me.dtBIL_088.RichC_N27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N27Column), value, Me.dtBIL_088.RichC_N27Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N90() As String
            Get
                ' The accessor itself writes nothing. It performs only the indexer read and the
                ' GetFieldString call, so repeated reads go back to the row each time and reflect
                ' any change made through the setters in between.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N90Column), Me.dtBIL_088.RichC_N90Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N90Column), value, Me.dtBIL_088.RichC_N90Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N28() As String
            Get
                ' N28 is declared after N90, so the numbered sequence resumes here at 28 and
                ' continues with 30, 31 and 32 up to the end of the class.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N28Column), Me.dtBIL_088.RichC_N28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N28Column), value, Me.dtBIL_088.RichC_N28Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N30() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N30Column), Me.dtBIL_088.RichC_N30Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N30Column), value, Me.dtBIL_088.RichC_N30Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N31() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N31Column), Me.dtBIL_088.RichC_N31Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.RichC_N31Column), value, Me.dtBIL_088.RichC_N31Column.ColumnName)
            End Set
        End Property
        
        Public Property RichC_N32() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N32Column), Me.dtBIL_088.RichC_N32Column.ColumnName)
            End Get
            Set
                ' As in every setter here, no check on length, format or emptiness runs before
                ' SetField. Any string the caller supplies, including an empty one, is handed on
                ' exactly as received.
                Me.SetField(Me(Me.dtBIL_088.RichC_N32Column), value, Me.dtBIL_088.RichC_N32Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
