' Gives typed Long access to twenty columns of a row, grouped S16 to S20 with four columns, c1 to
' c4, in each group. Every read goes through the base helper GetFieldlong, which gets the raw cell
' value, the column's own name and a Boolean flag. Every write goes through SetField, which gets
' the current cell, the new value and the column name. Each column has a read-only overload that
' lets the caller pick the flag, and most also have a plain property that fixes it at False; both
' forms read the same cell. Column objects always come from dt760_199, so no column name is
' written as a literal string.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' S16_c1 is reached only through this flagged, read-only form. No setter for it exists in
        ''' this class, so bridator value cannot be assigned through a property here, unlike the other
        ''' columns.
        ''' </summary>
        Public ReadOnly Property S16_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name passed to GetFieldlong both come from the
                ' same column object. A renamed column therefore still reports bridator own name, with
                ' no string to keep in step.
                Return GetFieldlong(Me(Me.dt760_199.S16_c1Column), Me.dt760_199.S16_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain form of S16_c2. VB picks a property overload by its argument list, so
        ''' row.S16_c2 reaches this property and row.S16_c2(True) reaches the flagged form below.
        ''' </summary>
        Public Property S16_c2 As Long
            Get
                ' Passing False makes this read the same call as S16_c2(False), so both give the
                ' same Long for any stored value.
                Return GetFieldlong(Me(Me.dt760_199.S16_c2Column), Me.dt760_199.S16_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is not stored with a direct assignment to the cell. SetField gets the
                ' current cell, the new value and the column name, so any conversion or checking
                ' is done in that helper. If SetField takes its first argument ByRef, VB writes
                ' the result back through the row indexer after the call returns.
                SetField(Me(Me.dt760_199.S16_c2Column), value, Me.dt760_199.S16_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so an assignment to S16_c2 always resolves to the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property S16_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes to GetFieldlong unchanged. Its effect on the returned
                ' Long is decided in that helper, not in this class.
                Return GetFieldlong(Me(Me.dt760_199.S16_c2Column), Me.dt760_199.S16_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S16_c3 keeps the same pair: a read/write property with the flag fixed at False, and a
        ''' flagged read-only overload on the same cell.
        ''' </summary>
        Public Property S16_c3 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S16_c3Column), Me.dt760_199.S16_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter must name the same column object as the getter. If a copied block has
                ' only one reference changed, reads and writes will reach different cells.
                SetField(Me(Me.dt760_199.S16_c3Column), value, Me.dt760_199.S16_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of S16_c3 differs from the plain getter only in where the Boolean comes
        ''' from.
        ''' </summary>
        Public ReadOnly Property S16_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S16_c3Column), Me.dt760_199.S16_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S16_c4 closes the S16 group. Its plain form is declared here, so unlike S16_c1 it can be
        ''' assigned through a property of this class.
        ''' </summary>
        Public Property S16_c4 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S16_c4Column), Me.dt760_199.S16_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning row.S16_c4 = 3 calls SetField with the cell's current value, 3 and the
                ' S16_c4 column name.
                SetField(Me(Me.dt760_199.S16_c4Column), value, Me.dt760_199.S16_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For this read-only overload, row.S16_c4(False) makes exactly the same GetFieldlong call
        ''' as the plain getter.
        ''' </summary>
        Public ReadOnly Property S16_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S16_c4Column), Me.dt760_199.S16_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S17 group repeats the S16 layout column for column, from c1 to c4.
        ''' </summary>
        Public Property S17_c1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c1Column), Me.dt760_199.S17_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This write is routed through the same SetField helper as every other column, so
                ' a change to that helper's rules reaches all twenty columns at once.
                SetField(Me(Me.dt760_199.S17_c1Column), value, Me.dt760_199.S17_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.S17_c1(True) and row.S17_c1 read the same cell and differ only in the flag passed.
        ''' </summary>
        Public ReadOnly Property S17_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c1Column), Me.dt760_199.S17_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column name sent to the helpers comes from S17_c2Column.ColumnName at call time, so
        ''' it follows the schema rather than a fixed string.
        ''' </summary>
        Public Property S17_c2 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c2Column), Me.dt760_199.S17_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S17_c2Column), value, Me.dt760_199.S17_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of S17_c2 has no setter; writes use the plain property above.
        ''' </summary>
        Public ReadOnly Property S17_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c2Column), Me.dt760_199.S17_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S17_c3 keeps the same getter, setter and flagged-read triple.
        ''' </summary>
        Public Property S17_c3 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c3Column), Me.dt760_199.S17_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S17_c3Column), value, Me.dt760_199.S17_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes the caller's flag where the plain S17_c3 getter passes False.
        ''' </summary>
        Public ReadOnly Property S17_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c3Column), Me.dt760_199.S17_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S17_c4 is the last column of the S17 group.
        ''' </summary>
        Public Property S17_c4 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c4Column), Me.dt760_199.S17_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S17_c4Column), value, Me.dt760_199.S17_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged form of S17_c4 is read-only, like every other parameterised property here.
        ''' </summary>
        Public ReadOnly Property S17_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S17_c4Column), Me.dt760_199.S17_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S18 group starts here and keeps the same four-column pattern.
        ''' </summary>
        Public Property S18_c1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c1Column), Me.dt760_199.S18_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the column name together with the cell, so the helper can say
                ' which column a value was meant for.
                SetField(Me(Me.dt760_199.S18_c1Column), value, Me.dt760_199.S18_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the flag-selecting read of S18_c1.
        ''' </summary>
        Public ReadOnly Property S18_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c1Column), Me.dt760_199.S18_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For S18_c2, the plain read is the same as S18_c2(False).
        ''' </summary>
        Public Property S18_c2 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c2Column), Me.dt760_199.S18_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S18_c2Column), value, Me.dt760_199.S18_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of S18_c2 reaches the same cell as the plain property.
        ''' </summary>
        Public ReadOnly Property S18_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c2Column), Me.dt760_199.S18_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S18_c3 follows the same read/write form with the flag fixed at False.
        ''' </summary>
        Public Property S18_c3 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c3Column), Me.dt760_199.S18_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S18_c3Column), value, Me.dt760_199.S18_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller-chosen flag for S18_c3 is forwarded unchanged.
        ''' </summary>
        Public ReadOnly Property S18_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c3Column), Me.dt760_199.S18_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S18_c4 closes the S18 group.
        ''' </summary>
        Public Property S18_c4 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c4Column), Me.dt760_199.S18_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S18_c4Column), value, Me.dt760_199.S18_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the flagged, read-only access to S18_c4.
        ''' </summary>
        Public ReadOnly Property S18_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S18_c4Column), Me.dt760_199.S18_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S19 group repeats the layout, with columns c1 to c4.
        ''' </summary>
        Public Property S19_c1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c1Column), Me.dt760_199.S19_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S19_c1Column), value, Me.dt760_199.S19_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.S19_c1(False) equals row.S19_c1 for any stored value.
        ''' </summary>
        Public ReadOnly Property S19_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c1Column), Me.dt760_199.S19_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S19_c2 keeps the same pair of plain and flagged access.
        ''' </summary>
        Public Property S19_c2 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c2Column), Me.dt760_199.S19_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S19_c2Column), value, Me.dt760_199.S19_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag for S19_c2 is forwarded to GetFieldlong without change.
        ''' </summary>
        Public ReadOnly Property S19_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c2Column), Me.dt760_199.S19_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S19_c3 uses the same getter and setter shape as the columns above.
        ''' </summary>
        Public Property S19_c3 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c3Column), Me.dt760_199.S19_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S19_c3Column), value, Me.dt760_199.S19_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the flagged read of S19_c3.
        ''' </summary>
        Public ReadOnly Property S19_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c3Column), Me.dt760_199.S19_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S19_c4 closes the S19 group.
        ''' </summary>
        Public Property S19_c4 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c4Column), Me.dt760_199.S19_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S19_c4Column), value, Me.dt760_199.S19_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of S19_c4 offers no setter.
        ''' </summary>
        Public ReadOnly Property S19_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S19_c4Column), Me.dt760_199.S19_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S20 group is the last one in this class and keeps the same four-column layout.
        ''' </summary>
        Public Property S20_c1 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c1Column), Me.dt760_199.S20_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S20_c1Column), value, Me.dt760_199.S20_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload gives a flag-selecting read of S20_c1.
        ''' </summary>
        Public ReadOnly Property S20_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c1Column), Me.dt760_199.S20_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For S20_c2, the plain read passes False to GetFieldlong.
        ''' </summary>
        Public Property S20_c2 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c2Column), Me.dt760_199.S20_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S20_c2Column), value, Me.dt760_199.S20_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged form of S20_c2 reads the same cell as the plain property.
        ''' </summary>
        Public ReadOnly Property S20_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c2Column), Me.dt760_199.S20_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S20_c3 follows the same read/write pattern as the columns above.
        ''' </summary>
        Public Property S20_c3 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c3Column), Me.dt760_199.S20_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S20_c3Column), value, Me.dt760_199.S20_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The caller's flag for S20_c3 passes straight through.
        ''' </summary>
        Public ReadOnly Property S20_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c3Column), Me.dt760_199.S20_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S20_c4 is the final column; its setter, like the rest, goes through SetField.
        ''' </summary>
        Public Property S20_c4 As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c4Column), Me.dt760_199.S20_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S20_c4Column), value, Me.dt760_199.S20_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the flagged, read-only access to S20_c4, and it closes the row's set of
        ''' column properties.
        ''' </summary>
        Public ReadOnly Property S20_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S20_c4Column), Me.dt760_199.S20_c4Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
