' Gives each row of the ds760_072 data set typed access to its cells: eighteen whole-number fields
' are read through GetFieldlong and written through SetField, and one text field is read through
' GetFieldString. Every accessor reaches its cell the same way. It takes the row's indexer value
' for a column object held by dt760_072, and it passes that column's ColumnName next to it, so the
' value and the name always come from the same column object. Reads and writes never touch the row
' storage directly; conversion and storage are left to the DataRowBase helpers.
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Plain read of the first amount field. It hands GetFieldlong three things: the cell value
        ''' looked up through the row indexer with the column object, the column's name, and a sign
        ''' flag. Turning the stored object into a Long, including whatever happens for an empty
        ''' cell, is done inside GetFieldlong and not in this property.
        ''' </summary>
        Public Property ErogLib_c2Ires() As Long
            Get
                ' This False is the option used by every plain read of this field. Changing it
                ' here would change the result for all callers that use the parameterless
                ' property, while the overload keeps taking the flag from bridator caller.
                Return GetFieldlong(Me(Me.dt760_072.ErogLib_c2IresColumn), Me.dt760_072.ErogLib_c2IresColumn.ColumnName, False)
            End Get
            Set
                ' The write passes the cell's current value first, then the new Long, then the
                ' column name. Every setter in this class keeps that argument order, and SetField
                ' decides how the new value reaches the row.
                SetField(Me(Me.dt760_072.ErogLib_c2IresColumn), value, Me.dt760_072.ErogLib_c2IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload of the same field, so any write must go through the parameterless
        ''' property. Visual Basic picks between the two by the argument list. For example,
        ''' row.ErogLib_c2Ires reads with False, while row.ErogLib_c2Ires(True) hands True to
        ''' GetFieldlong for the same cell.
        ''' </summary>
        Public ReadOnly Property ErogLib_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the plain getter except that the caller's flag replaces the fixed
                ' False. Calling this with False therefore makes exactly the same GetFieldlong
                ' call as the parameterless property.
                Return GetFieldlong(Me(Me.dt760_072.ErogLib_c2IresColumn), Me.dt760_072.ErogLib_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This follows the same pattern as ErogLib_c2Ires. Every Long field has a read/write
        ''' property and a read-only overload taking bolNegative, both bound to one column of
        ''' _760_072DataTable. A new amount field needs both forms and bridator own column in that table.
        ''' Being Long, these fields hold whole numbers only.
        ''' </summary>
        Public Property RedditoIres() As Long
            Get
                ' The same three-argument read as above, bound to RedditoIresColumn. The value
                ' returned depends only on this cell and the flag, never on any other field of the
                ' row.
                Return GetFieldlong(Me(Me.dt760_072.RedditoIresColumn), Me.dt760_072.RedditoIresColumn.ColumnName, False)
            End Get
            Set
                ' Writing here changes only the RedditoIres cell. No other field is recomputed or
                ' checked against it in this class.
                SetField(Me(Me.dt760_072.RedditoIresColumn), value, Me.dt760_072.RedditoIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RedditoIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.RedditoIresColumn), Me.dt760_072.RedditoIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The three ReddTrust fields repeat the accessor pair used above. Nothing in this class
        ''' combines or compares c1, c2 and c3, so any relation between them must be kept by the
        ''' code that fills the row.
        ''' </summary>
        Public Property ReddTrust_c1Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddTrust_c1IresColumn), Me.dt760_072.ReddTrust_c1IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ReddTrust_c1IresColumn), value, Me.dt760_072.ReddTrust_c1IresColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the same cell as ReddTrust_c1Ires, read with the caller's flag instead of False.
        ''' </summary>
        Public ReadOnly Property ReddTrust_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddTrust_c1IresColumn), Me.dt760_072.ReddTrust_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddTrust_c2Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddTrust_c2IresColumn), Me.dt760_072.ReddTrust_c2IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ReddTrust_c2IresColumn), value, Me.dt760_072.ReddTrust_c2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddTrust_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddTrust_c2IresColumn), Me.dt760_072.ReddTrust_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddTrust_c3Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddTrust_c3IresColumn), Me.dt760_072.ReddTrust_c3IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ReddTrust_c3IresColumn), value, Me.dt760_072.ReddTrust_c3IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddTrust_c3Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddTrust_c3IresColumn), Me.dt760_072.ReddTrust_c3IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The PerdPrecTrust_c1 to c3 columns, like the ReddTrust ones above, are separate fields.
        ''' Each must keep bridator own column reference in both the read/write property and the
        ''' overload.
        ''' </summary>
        Public Property PerdPrecTrust_c1Ires() As Long
            Get
                ' Read with the fixed False like every other parameterless getter here. Code that
                ' needs the other setting of the flag must call the overload below.
                Return GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c1IresColumn), Me.dt760_072.PerdPrecTrust_c1IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.PerdPrecTrust_c1IresColumn), value, Me.dt760_072.PerdPrecTrust_c1IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c1Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload is the only way to read this column with the flag set to True. The
                ' parameterless property has no way to pass it.
                Return GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c1IresColumn), Me.dt760_072.PerdPrecTrust_c1IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecTrust_c2Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c2IresColumn), Me.dt760_072.PerdPrecTrust_c2IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.PerdPrecTrust_c2IresColumn), value, Me.dt760_072.PerdPrecTrust_c2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c2IresColumn), Me.dt760_072.PerdPrecTrust_c2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecTrust_c3Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c3IresColumn), Me.dt760_072.PerdPrecTrust_c3IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.PerdPrecTrust_c3IresColumn), value, Me.dt760_072.PerdPrecTrust_c3IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecTrust_c3Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Last of the PerdPrecTrust group. The same lookup and flag handling apply as for
                ' c1 and c2.
                Return GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c3IresColumn), Me.dt760_072.PerdPrecTrust_c3IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike bridator neighbours, this name ends in _Ired rather than Ires. The column referenced
        ''' is SocSport_IredColumn, so the property name and column name must change together.
        ''' </summary>
        Public Property SocSport_Ired() As Long
            Get
                ' The different suffix affects naming only: the cell is read with the same
                ' GetFieldlong call and the same fixed False as its neighbours.
                Return GetFieldlong(Me(Me.dt760_072.SocSport_IredColumn), Me.dt760_072.SocSport_IredColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.SocSport_IredColumn), value, Me.dt760_072.SocSport_IredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SocSport_Ired(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.SocSport_IredColumn), Me.dt760_072.SocSport_IredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Here the suffix is C2 with no underscore. The name handed to the helpers is whatever
        ''' PerdScomC2IresColumn.ColumnName returns. Any lookup by name inside GetFieldlong or
        ''' SetField therefore uses the column's name, not the property's name.
        ''' </summary>
        Public Property PerdScomC2Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.PerdScomC2IresColumn), Me.dt760_072.PerdScomC2IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.PerdScomC2IresColumn), value, Me.dt760_072.PerdScomC2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdScomC2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.PerdScomC2IresColumn), Me.dt760_072.PerdScomC2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpC1Ires() As Long
            Get
                ' ReddImpC1Ires and ReddImpC2Ires are separate cells. Setting one leaves the other
                ' unchanged.
                Return GetFieldlong(Me(Me.dt760_072.ReddImpC1IresColumn), Me.dt760_072.ReddImpC1IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ReddImpC1IresColumn), value, Me.dt760_072.ReddImpC1IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpC1Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddImpC1IresColumn), Me.dt760_072.ReddImpC1IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpC2Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddImpC2IresColumn), Me.dt760_072.ReddImpC2IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ReddImpC2IresColumn), value, Me.dt760_072.ReddImpC2IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpC2Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.ReddImpC2IresColumn), Me.dt760_072.ReddImpC2IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F96() As Long
            Get
                ' F96 and F97 each bind to one column through the same pattern. The flag and
                ' argument order are unchanged from the fields above.
                Return GetFieldlong(Me(Me.dt760_072.F96Column), Me.dt760_072.F96Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.F96Column), value, Me.dt760_072.F96Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F96(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F96Column), Me.dt760_072.F96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F97() As Long
            Get
                ' Reads F97Column only. Mixing this up with F96Column in any one of the three
                ' references would still compile.
                Return GetFieldlong(Me(Me.dt760_072.F97Column), Me.dt760_072.F97Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.F97Column), value, Me.dt760_072.F97Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F97(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F97Column), Me.dt760_072.F97Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F98_c1 to F98_c4 are four distinct columns with near-identical names. Each accessor must
        ''' name bridator own column in all three places it appears: the indexer, the Column object and
        ''' ColumnName. A slip in one place would read or write a neighbouring column without any
        ''' error.
        ''' </summary>
        Public Property F98_c1() As Long
            Get
                ' Worked example: F98_c1 and F98_c1(False) both become GetFieldlong(cell of
                ' F98_c1Column, its ColumnName, False). Only F98_c1(True) differs, and only in the
                ' flag.
                Return GetFieldlong(Me(Me.dt760_072.F98_c1Column), Me.dt760_072.F98_c1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.F98_c1Column), value, Me.dt760_072.F98_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F98_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F98_c1Column), Me.dt760_072.F98_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F98_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F98_c2Column), Me.dt760_072.F98_c2Column.ColumnName, False)
            End Get
            Set
                ' Writes only the F98_c2 cell. The other three F98 columns keep their values.
                SetField(Me(Me.dt760_072.F98_c2Column), value, Me.dt760_072.F98_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F98_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F98_c2Column), Me.dt760_072.F98_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F98_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F98_c3Column), Me.dt760_072.F98_c3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.F98_c3Column), value, Me.dt760_072.F98_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F98_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.F98_c3Column), Me.dt760_072.F98_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F98_c4() As Long
            Get
                ' The same fixed False read as the rest of the group. A caller summing the four
                ' F98 fields gets four independent GetFieldlong results.
                Return GetFieldlong(Me(Me.dt760_072.F98_c4Column), Me.dt760_072.F98_c4Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.F98_c4Column), value, Me.dt760_072.F98_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F98_c4(ByVal bolNegative As Boolean) As Long
            Get
                ' Final Long overload in the class. From here on there is no sign flag.
                Return GetFieldlong(Me(Me.dt760_072.F98_c4Column), Me.dt760_072.F98_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The only text field in the row. It has no overload, so unlike every field above there is
        ''' no read with a caller-chosen flag.
        ''' </summary>
        Public Property F99CodA() As String
            Get
                ' GetFieldString takes just the cell value and the column name. How it treats an
                ' empty cell is decided there, not here.
                Return GetFieldString(Me(Me.dt760_072.F99CodAColumn), Me.dt760_072.F99CodAColumn.ColumnName)
            End Get
            Set
                ' The same SetField call as the Long setters, now with a String as the new value.
                ' SetField must therefore accept both a Long and a String value, either through
                ' overloads or through a wider parameter type.
                SetField(Me(Me.dt760_072.F99CodAColumn), value, Me.dt760_072.F99CodAColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
