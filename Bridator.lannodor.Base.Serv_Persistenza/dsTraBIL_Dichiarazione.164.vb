' Exposes the error-code columns of a _BIL_088Row as typed Short properties, added to the row
' class through partial declarations that merge with the rest of its definition. Each getter
' indexes the row with its column object taken from dtBIL_088 and passes that cell and the
' column's name to GetFieldShort, returning whatever that base method yields. Each setter passes
' the same cell, the new value and the column name to SetField. Apart from the row's own cells no
' state is kept here, and the properties can be read or written in any order because none of them
' reads another.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

#Region "BIL_088"

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' All 27 properties in this class follow the same pattern: the property name, the
        ''' dtBIL_088 column it resolves and the column name it reports always match. A new code
        ''' column is added by copying one block and changing all three references together, because
        ''' a mismatch would read or write a different cell than the name suggests.
        ''' </summary>
        Public Property ErroC_N27() As Short
            Get
                ' Me(column) is the standard DataRow indexer that takes a DataColumn, so the
                ' lookup is by column object rather than by position or string. How a missing or
                ' DBNull cell becomes a Short is left entirely to GetFieldShort. That is also why
                ' the column name is passed alongside the cell.
                Return GetFieldShort(Me(dtBIL_088.ErroC_N27Column), dtBIL_088.ErroC_N27Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writing goes through SetField instead of assigning Me(column) directly, so any
                ' conversion, checking or change tracking done by the base row class applies to
                ' every code column in the same way.
                SetField(Me(dtBIL_088.ErroC_N27Column), value, dtBIL_088.ErroC_N27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The declaration order does not follow the numeric suffixes. N90 sits between N27 and
        ''' N28, and N84 comes before N74. Nothing in this class depends on that order, so members
        ''' can be reordered freely.
        ''' </summary>
        Public Property ErroC_N90() As Short
            Get
                ' The value is typed Short, so codes outside -32768 to 32767 cannot be
                ' represented. For example, a caller holding the Integer 40000 cannot store it
                ' here and must keep codes within that range.
                Return GetFieldShort(Me(dtBIL_088.ErroC_N90Column), dtBIL_088.ErroC_N90Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N90Column), value, dtBIL_088.ErroC_N90Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each property looks up its column anew on every access rather than caching the cell
        ''' value. A change made through the underlying DataRow by other code is therefore seen the
        ''' next time the property is read.
        ''' </summary>
        Public Property ErroC_N28() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N28Column), dtBIL_088.ErroC_N28Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N28Column), value, dtBIL_088.ErroC_N28Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N30() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N30Column), dtBIL_088.ErroC_N30Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N30Column), value, dtBIL_088.ErroC_N30Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N31() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N31Column), dtBIL_088.ErroC_N31Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N31Column), value, dtBIL_088.ErroC_N31Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Getters have no side effects beyond what GetFieldShort does, so reading several codes in
        ''' a row, such as N32 then N37, gives the same results in any sequence.
        ''' </summary>
        Public Property ErroC_N32() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N32Column), dtBIL_088.ErroC_N32Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N32Column), value, dtBIL_088.ErroC_N32Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N37() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N37Column), dtBIL_088.ErroC_N37Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N37Column), value, dtBIL_088.ErroC_N37Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N38() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N38Column), dtBIL_088.ErroC_N38Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N38Column), value, dtBIL_088.ErroC_N38Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N39() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N39Column), dtBIL_088.ErroC_N39Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N39Column), value, dtBIL_088.ErroC_N39Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this is a Partial class, a second declaration of ErroC_N40 or any other name
        ''' used here in another part of _BIL_088Row would be a compile-time duplicate, not an
        ''' override.
        ''' </summary>
        Public Property ErroC_N40() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N40Column), dtBIL_088.ErroC_N40Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N40Column), value, dtBIL_088.ErroC_N40Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N41() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N41Column), dtBIL_088.ErroC_N41Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N41Column), value, dtBIL_088.ErroC_N41Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N45() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N45Column), dtBIL_088.ErroC_N45Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N45Column), value, dtBIL_088.ErroC_N45Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N46() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N46Column), dtBIL_088.ErroC_N46Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N46Column), value, dtBIL_088.ErroC_N46Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N47() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N47Column), dtBIL_088.ErroC_N47Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N47Column), value, dtBIL_088.ErroC_N47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The suffixes are not contiguous: after N47 the next code is N50. The gaps are simply
        ''' codes with no property in this class, and nothing iterates over the suffixes
        ''' numerically.
        ''' </summary>
        Public Property ErroC_N50() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N50Column), dtBIL_088.ErroC_N50Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N50Column), value, dtBIL_088.ErroC_N50Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N51() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N51Column), dtBIL_088.ErroC_N51Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N51Column), value, dtBIL_088.ErroC_N51Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N52() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N52Column), dtBIL_088.ErroC_N52Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N52Column), value, dtBIL_088.ErroC_N52Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N53() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N53Column), dtBIL_088.ErroC_N53Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N53Column), value, dtBIL_088.ErroC_N53Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N54() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N54Column), dtBIL_088.ErroC_N54Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N54Column), value, dtBIL_088.ErroC_N54Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setters take ByVal Short, so the caller's variable is never changed by the assignment.
        ''' Only the row's cell is written, through SetField.
        ''' </summary>
        Public Property ErroC_N61() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N61Column), dtBIL_088.ErroC_N61Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N61Column), value, dtBIL_088.ErroC_N61Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N62() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N62Column), dtBIL_088.ErroC_N62Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N62Column), value, dtBIL_088.ErroC_N62Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N63() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N63Column), dtBIL_088.ErroC_N63Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N63Column), value, dtBIL_088.ErroC_N63Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N73, N84, N74 and N75 appear out of numeric sequence. Code that lists the properties by
        ''' reflection will see declaration order, not sorted order.
        ''' </summary>
        Public Property ErroC_N73() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N73Column), dtBIL_088.ErroC_N73Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N73Column), value, dtBIL_088.ErroC_N73Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N84() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N84Column), dtBIL_088.ErroC_N84Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N84Column), value, dtBIL_088.ErroC_N84Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N74() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N74Column), dtBIL_088.ErroC_N74Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N74Column), value, dtBIL_088.ErroC_N74Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_N75() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_N75Column), dtBIL_088.ErroC_N75Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_N75Column), value, dtBIL_088.ErroC_N75Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each setter changes only bridator own column on this row. Setting one error code never clears
        ''' or alters the others, so resetting a row means assigning each property separately.
        ''' </summary>
        Public Property ErroC_N68() As Short
            Get
                ' N68 follows the same read path as every other code: the cell from
                ' dtBIL_088.ErroC_N68Column plus its ColumnName string go to GetFieldShort.
                Return GetFieldShort(Me(dtBIL_088.ErroC_N68Column), dtBIL_088.ErroC_N68Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Like every other setter in this class, this one writes a single cell. The last
                ' property in the class gets no special handling at the end of the row.
                SetField(Me(dtBIL_088.ErroC_N68Column), value, dtBIL_088.ErroC_N68Column.ColumnName)
            End Set
        End Property

    End Class

#End Region


End Class
