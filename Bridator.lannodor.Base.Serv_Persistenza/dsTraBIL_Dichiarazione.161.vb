Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each property below repeats this pattern with bridator own column. A new field needs bridator
        ''' column on the table, and both bridator getter and setter must name the same column object, or
        ''' reads and writes would reach different cells.
        ''' </summary>
        Public Property RichC_N59() As String
            Get
                ' The getter passes the raw cell object and the column name to GetFieldString and
                ' adds no conversion of bridator own, so the String returned is whatever GetFieldString
                ' produces for that cell.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N59Column), Me.dtBIL_088.RichC_N59Column.ColumnName)
            End Get
            Set
                ' The setter reads the current cell value first and passes it to SetField along
                ' with the new value and the column name. Reading through the DataRow indexer
                ' throws on a row already marked Deleted, so an assignment on such a row fails
                ' before SetField runs.
                Me.SetField(Me(Me.dtBIL_088.RichC_N59Column), Value, Me.dtBIL_088.RichC_N59Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichC_N60 follows the same pattern as RichC_N59 but uses its own RichC_N60Column. When
        ''' copying this block for a new field, change all four column references: two in the getter
        ''' and two in the setter.
        ''' </summary>
        Public Property RichC_N60() As String
            Get
                ' The name comes from the column object's ColumnName when the getter runs, not
                ' from a literal. If the DataColumn on the table is renamed, the name handed to
                ' GetFieldString still matches the cell actually read.
                Return Me.GetFieldString(Me(Me.dtBIL_088.RichC_N60Column), Me.dtBIL_088.RichC_N60Column.ColumnName)
            End Get
            Set
                ' Inside a BeginEdit, the DataRow indexer returns the Proposed version. So the
                ' previous value handed to SetField here is the last uncommitted assignment, not
                ' the value stored before editing began.
                Me.SetField(Me(Me.dtBIL_088.RichC_N60Column), Value, Me.dtBIL_088.RichC_N60Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The CompC properties take the same get and set route as the RichC ones, and all of them
        ''' are exposed as String.
        ''' </summary>
        Public Property CompC_N01() As String
            Get
                ' Me(column) is the DataRow indexer that takes a DataColumn. It throws
                ' ArgumentException if that column belongs to a table other than the one holding
                ' this row, so CompC_N01Column must come from this row's own table.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N01Column), Me.dtBIL_088.CompC_N01Column.ColumnName)
            End Get
            Set
                ' Value arrives as a String and is passed on unchanged. This setter does no
                ' conversion of its own, so any change to the column's stored type happens in
                ' SetField or below it.
                Me.SetField(Me(Me.dtBIL_088.CompC_N01Column), Value, Me.dtBIL_088.CompC_N01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N02 through CompC_N04 continue the numbered run with no gaps. Each one differs
        ''' from CompC_N01 only in the column object it names.
        ''' </summary>
        Public Property CompC_N02() As String
            Get
                ' During an edit, the getter reads the Proposed version just as the setter does. A
                ' read taken between BeginEdit and EndEdit can therefore differ from the committed
                ' value.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N02Column), Me.dtBIL_088.CompC_N02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N02Column), Value, Me.dtBIL_088.CompC_N02Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N03Column), Me.dtBIL_088.CompC_N03Column.ColumnName)
            End Get
            Set
                ' Both arguments come from the same CompC_N03Column reference. If only one of them
                ' were edited to point at another column, the value and the name passed to
                ' SetField would describe different cells.
                Me.SetField(Me(Me.dtBIL_088.CompC_N03Column), Value, Me.dtBIL_088.CompC_N03Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N04() As String
            Get
                ' The column object is fetched through dtBIL_088 twice per call, once for the
                ' indexer and once for ColumnName. Both reads therefore refer to whatever that
                ' member holds at the moment of the call.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N04Column), Me.dtBIL_088.CompC_N04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N04Column), Value, Me.dtBIL_088.CompC_N04Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Cells are found by column object rather than by position, so declaring CompC_N06 ahead
        ''' of CompC_N05, or N85 and N90 out of sequence, changes nothing for callers. Numbers
        ''' skipped in the sequence simply have no accessor here.
        ''' </summary>
        Public Property CompC_N06() As String
            Get
                ' CompC_N06 is declared ahead of CompC_N05 but reads only CompC_N06Column. Because
                ' of this ordering, a slip that mixed the N05 and N06 column references would not
                ' stand out.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N06Column), Me.dtBIL_088.CompC_N06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N06Column), Value, Me.dtBIL_088.CompC_N06Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N05 sits after CompC_N06 in the file, so scanning the numbered sequence in order
        ''' will not find it in its expected place.
        ''' </summary>
        Public Property CompC_N05() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N05Column), Me.dtBIL_088.CompC_N05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N05Column), Value, Me.dtBIL_088.CompC_N05Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N07() As String
            Get
                ' CompC_N07 through CompC_N13 return to numeric order and run without gaps.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N07Column), Me.dtBIL_088.CompC_N07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N07Column), Value, Me.dtBIL_088.CompC_N07Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N08() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N08Column), Me.dtBIL_088.CompC_N08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N08Column), Value, Me.dtBIL_088.CompC_N08Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N09() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N09Column), Me.dtBIL_088.CompC_N09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N09Column), Value, Me.dtBIL_088.CompC_N09Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N10Column), Me.dtBIL_088.CompC_N10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N10Column), Value, Me.dtBIL_088.CompC_N10Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N11() As String
            Get
                ' Each getter calls GetFieldString afresh on every read and nothing is cached in
                ' the row. A value changed through the DataRow indexer directly is therefore seen
                ' on the next read of this property.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N11Column), Me.dtBIL_088.CompC_N11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N11Column), Value, Me.dtBIL_088.CompC_N11Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N12Column), Me.dtBIL_088.CompC_N12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N12Column), Value, Me.dtBIL_088.CompC_N12Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N13() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N13Column), Me.dtBIL_088.CompC_N13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N13Column), Value, Me.dtBIL_088.CompC_N13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N16 follows CompC_N13 directly. CompC_N14 and CompC_N15 have no property in this
        ''' class, and neither does CompC_N17 before CompC_N18.
        ''' </summary>
        Public Property CompC_N16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N16Column), Me.dtBIL_088.CompC_N16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N16Column), Value, Me.dtBIL_088.CompC_N16Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N18Column), Me.dtBIL_088.CompC_N18Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N18Column), Value, Me.dtBIL_088.CompC_N18Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N85 is placed between CompC_N18 and CompC_N20, and CompC_N19 has no property. The
        ''' out-of-order position has no effect on how the cell is found.
        ''' </summary>
        Public Property CompC_N85() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N85Column), Me.dtBIL_088.CompC_N85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N85Column), Value, Me.dtBIL_088.CompC_N85Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N20() As String
            Get
                ' CompC_N20 through CompC_N23 run consecutively and use the same get route as
                ' every other accessor in this class.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N20Column), Me.dtBIL_088.CompC_N20Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N20Column), Value, Me.dtBIL_088.CompC_N20Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N21() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N21Column), Me.dtBIL_088.CompC_N21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N21Column), Value, Me.dtBIL_088.CompC_N21Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N22Column), Me.dtBIL_088.CompC_N22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N22Column), Value, Me.dtBIL_088.CompC_N22Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N23() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N23Column), Me.dtBIL_088.CompC_N23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N23Column), Value, Me.dtBIL_088.CompC_N23Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N25 follows CompC_N23, so CompC_N24 has no accessor here. CompC_N25 through
        ''' CompC_N27 then run in order.
        ''' </summary>
        Public Property CompC_N25() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N25Column), Me.dtBIL_088.CompC_N25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N25Column), Value, Me.dtBIL_088.CompC_N25Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N26() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N26Column), Me.dtBIL_088.CompC_N26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N26Column), Value, Me.dtBIL_088.CompC_N26Column.ColumnName)
            End Set
        End Property
        
        Public Property CompC_N27() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N27Column), Me.dtBIL_088.CompC_N27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N27Column), Value, Me.dtBIL_088.CompC_N27Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N90 sits between CompC_N27 and CompC_N28. Like CompC_N85, it breaks the numeric
        ''' order but behaves identically to its neighbours.
        ''' </summary>
        Public Property CompC_N90() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N90Column), Me.dtBIL_088.CompC_N90Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.CompC_N90Column), Value, Me.dtBIL_088.CompC_N90Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CompC_N28 is the last accessor in _BIL_088Row. A property added after it needs its own
        ''' column member reachable through dtBIL_088, because every accessor here gets its column
        ''' that way.
        ''' </summary>
        Public Property CompC_N28() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N28Column), Me.dtBIL_088.CompC_N28Column.ColumnName)
            End Get
            Set
                ' Because the indexer read comes first, the old value is captured before SetField
                ' can change the cell. This holds for every setter in the class.
                Me.SetField(Me(Me.dtBIL_088.CompC_N28Column), Value, Me.dtBIL_088.CompC_N28Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
