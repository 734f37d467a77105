Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each property passes a column object together with that same column's ColumnName, so
        ''' the cell used and the name handed to the base helper always match. When adding a
        ''' field, take both from the same column to keep them in step.
        ''' </summary>
        Public Property CompC_N30() As String
            Get
                ' The indexer is given the DataColumn itself. Renaming this property leaves
                ' the stored data untouched, but renaming the column changes the name passed
                ' here.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N30Column), Me.dtBIL_088.CompC_N30Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes go through the base SetField instead of assigning the indexer
                ' directly. New fields should use the same route so every column in this row
                ' is written the same way.
                Me.SetField(Me(Me.dtBIL_088.CompC_N30Column), value, Me.dtBIL_088.CompC_N30Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every property here is typed String, and each getter hands back whatever GetFieldString
        ''' returns for the raw cell object, so any conversion of the stored value to text happens
        ''' in that base helper, not in this class.
        ''' </summary>
        Public Property CompC_N31() As String
            Get
                ' The indexer reads the row's current value, so calling this getter on a row that
                ' has already been deleted throws DeletedRowInaccessibleException before
                ' GetFieldString is reached.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N31Column), Me.dtBIL_088.CompC_N31Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The current cell is read first, to build SetField's first argument, so on a
                ' deleted row this setter fails on that read before any write is attempted.
                Me.SetField(Me(Me.dtBIL_088.CompC_N31Column), value, Me.dtBIL_088.CompC_N31Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numbering jumps from N32 to N37. A column with no property here has no typed name on
        ''' this row class and can only be reached through the row's indexer with its DataColumn.
        ''' </summary>
        Public Property CompC_N32() As String
            Get
                ' If the N32 cell holds a database null, the indexer passes DBNull.Value, not
                ' Nothing, to GetFieldString. Whether that becomes Nothing, an empty string or
                ' something else is decided by that helper.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N32Column), Me.dtBIL_088.CompC_N32Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This setter does no checking of its own. Nothing, an empty string or a very long
                ' string all reach SetField unchanged, so any null or length rule has to be
                ' enforced there or by the column.
                Me.SetField(Me(Me.dtBIL_088.CompC_N32Column), value, Me.dtBIL_088.CompC_N32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because the class is Partial, a property with one of these names declared in another
        ''' part of _BIL_088Row would clash at compile time.
        ''' </summary>
        Public Property CompC_N37() As String
            Get
                ' The cell is fetched with the DataColumn overload of the indexer, so no lookup by
                ' name in the column collection is needed. The name is only passed along as
                ' GetFieldString's second argument.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N37Column), Me.dtBIL_088.CompC_N37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N37Column), value, Me.dtBIL_088.CompC_N37Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N38() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N38Column), Me.dtBIL_088.CompC_N38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example: assigning "12" to CompC_N38 calls SetField with, in order, the object
                ' now in the N38 cell, the string "12" and CompC_N38Column.ColumnName.
                Me.SetField(Me(Me.dtBIL_088.CompC_N38Column), value, Me.dtBIL_088.CompC_N38Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N39() As String
            Get
                ' Inside an edit started with BeginEdit, the indexer returns the proposed value,
                ' so this getter sees a pending write before EndEdit. After CancelEdit it sees the
                ' earlier current value again.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N39Column), Me.dtBIL_088.CompC_N39Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N39Column), value, Me.dtBIL_088.CompC_N39Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N40() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N40Column), Me.dtBIL_088.CompC_N40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N40Column), value, Me.dtBIL_088.CompC_N40Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N41() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N41Column), Me.dtBIL_088.CompC_N41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N41Column), value, Me.dtBIL_088.CompC_N41Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N45() As String
            Get
                ' The indexer throws ArgumentException if the column it is given does not belong
                ' to this row's table. A column taken from another table's dtBIL_088 therefore
                ' fails here instead of reading the wrong data.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N45Column), Me.dtBIL_088.CompC_N45Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A setter touches only its own column. Writing N45 leaves N46 and N47 unchanged,
                ' even though they are declared next to it.
                Me.SetField(Me(Me.dtBIL_088.CompC_N45Column), value, Me.dtBIL_088.CompC_N45Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N46() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N46Column), Me.dtBIL_088.CompC_N46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N46Column), value, Me.dtBIL_088.CompC_N46Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N47() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N47Column), Me.dtBIL_088.CompC_N47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N47Column), value, Me.dtBIL_088.CompC_N47Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N50() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N50Column), Me.dtBIL_088.CompC_N50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N50Column), value, Me.dtBIL_088.CompC_N50Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N51() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N51Column), Me.dtBIL_088.CompC_N51Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N51Column), value, Me.dtBIL_088.CompC_N51Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N52() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N52Column), Me.dtBIL_088.CompC_N52Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N52Column), value, Me.dtBIL_088.CompC_N52Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N53() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N53Column), Me.dtBIL_088.CompC_N53Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N53Column), value, Me.dtBIL_088.CompC_N53Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N54() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N54Column), Me.dtBIL_088.CompC_N54Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N54Column), value, Me.dtBIL_088.CompC_N54Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N61() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N61Column), Me.dtBIL_088.CompC_N61Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N61Column), value, Me.dtBIL_088.CompC_N61Column.ColumnName)
            End Set
        End Property

        Public Property CompC_N62() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N62Column), Me.dtBIL_088.CompC_N62Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N62Column), value, Me.dtBIL_088.CompC_N62Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N63() As String
            Get
                ' This getter only reads the stored cell. Nothing in this row derives the
                ' value from other fields.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N63Column), Me.dtBIL_088.CompC_N63Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This setter stores any string it is given, exactly like the plain fields
                ' above. Nothing in this row stops a direct write from replacing the
                ' calculated value.
                Me.SetField(Me(Me.dtBIL_088.CompC_N63Column), value, Me.dtBIL_088.CompC_N63Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N73() As String
            Get
                ' Until something writes the N73 cell, reading it returns whatever GetFieldString
                ' makes of that cell's current content, which for a freshly created row is the
                ' column's default.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N73Column), Me.dtBIL_088.CompC_N73Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' N73 is written by the same path as the plain fields, so once stored, a
                ' calculated value cannot be told apart from one typed in directly.
                Me.SetField(Me(Me.dtBIL_088.CompC_N73Column), value, Me.dtBIL_088.CompC_N73Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N84() As String
            Get
                ' Cells are looked up by column object, not by position. Declaring N84 ahead
                ' of N74, or N68 after N75, does not change which cell each property reads.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N84Column), Me.dtBIL_088.CompC_N84Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting N84 does not update N74, N75 or any other calculated cell. Each setter
                ' writes exactly one column, so related calculated fields are not refreshed by
                ' this row.
                Me.SetField(Me(Me.dtBIL_088.CompC_N84Column), value, Me.dtBIL_088.CompC_N84Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N74() As String
            Get
                ' Reading N74 right after writing N84 returns N74's previously stored content,
                ' because no getter here recomputes anything.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N74Column), Me.dtBIL_088.CompC_N74Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Code that refreshes several calculated fields must set each one separately. No
                ' setter here reads another field, so the order of those writes does not matter to
                ' this class.
                Me.SetField(Me(Me.dtBIL_088.CompC_N74Column), value, Me.dtBIL_088.CompC_N74Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N75() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N75Column), Me.dtBIL_088.CompC_N75Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N75Column), value, Me.dtBIL_088.CompC_N75Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N68() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N68Column), Me.dtBIL_088.CompC_N68Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N68Column), value, Me.dtBIL_088.CompC_N68Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N81() As String
            Get
                ' In a row created with NewRow and never assigned, the N81 cell holds the column's
                ' DefaultValue, which is DBNull.Value unless the column was given another default.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N81Column), Me.dtBIL_088.CompC_N81Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N81Column), value, Me.dtBIL_088.CompC_N81Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N82() As String
            Get
                ' If a getter needs a computed result rather than the stored cell, it has to be
                ' written out in full. These calculated fields give no example of that, since
                ' every getter here only reads its cell.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N82Column), Me.dtBIL_088.CompC_N82Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.CompC_N82Column), value, Me.dtBIL_088.CompC_N82Column.ColumnName)
            End Set
        End Property

        'CAMPO CALCOLATO
        Public Property CompC_N87() As String
            Get
                ' N87 is the last typed accessor. A new field copied from it must replace
                ' CompC_N87Column in both getter occurrences and in all three setter occurrences.
                Return Me.GetFieldString(Me(Me.dtBIL_088.CompC_N87Column), Me.dtBIL_088.CompC_N87Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter returns nothing, so a caller learns that a write was refused only
                ' through an exception from the indexer read or from SetField.
                Me.SetField(Me(Me.dtBIL_088.CompC_N87Column), value, Me.dtBIL_088.CompC_N87Column.ColumnName)
            End Set
        End Property

    End Class

End Class
