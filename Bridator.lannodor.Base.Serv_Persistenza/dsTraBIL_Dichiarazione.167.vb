Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Error codes are Short, so only values from -32768 to 32767 can pass through these
        ''' properties.
        ''' </summary>
        Public Property Erro_N29() As Short
            Get
                ' Columns are reached through the table's column objects, not by name strings, so
                ' every accessor follows the schema's column definitions. The column name is
                ' passed only as an argument for the base class.
                Return GetFieldShort(Me(dtBIL_088.Erro_N29Column), dtBIL_088.Erro_N29Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The current cell value is read before SetField runs, so on a deleted row the
                ' setter throws before the new value reaches the base class.
                SetField(Me(dtBIL_088.Erro_N29Column), value, dtBIL_088.Erro_N29Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Rich and Comp fields are strings, so the requested and computed values are handled here
        ''' as text and are not parsed as numbers.
        ''' </summary>
        Public Property Rich_N48() As String
            Get
                ' Indexing the row with a DataColumn returns the cell's default version: the
                ' proposed value while the row is between BeginEdit and EndEdit, and the current
                ' value otherwise. An edit that has not been committed is therefore already
                ' visible through this getter.
                Return GetFieldString(Me(dtBIL_088.Rich_N48Column), dtBIL_088.Rich_N48Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The old cell value and the name string passed here must both come from the same
                ' column object. If one were copied from a neighbouring suffix, the base class
                ' would receive one column's value together with another column's name.
                SetField(Me(dtBIL_088.Rich_N48Column), value, dtBIL_088.Rich_N48Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as the Rich field above. Keep the suffix identical across a set, because
        ''' callers pair fields by suffix.
        ''' </summary>
        Public Property Comp_N48() As String
            Get
                ' Comp_N48 reads a separate column from Rich_N48, so the two texts are stored
                ' independently, and setting one leaves the other as it was.
                Return GetFieldString(Me(dtBIL_088.Comp_N48Column), dtBIL_088.Comp_N48Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This three-argument SetField call binds to the inherited member. In Visual Basic
                ' an accessible instance member is chosen before the System.Data SetField
                ' extension.
                SetField(Me(dtBIL_088.Comp_N48Column), value, dtBIL_088.Comp_N48Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Short range as the other error codes.
        ''' </summary>
        Public Property Erro_N48() As Short
            Get
                ' The getter returns a Short, so a caller storing the result in an Integer widens
                ' it without loss. Only the opposite direction needs a narrowing conversion.
                Return GetFieldShort(Me(dtBIL_088.Erro_N48Column), dtBIL_088.Erro_N48Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A caller holding an Integer must convert it before calling this setter. For
                ' example, CShort(300) arrives as 300, but CShort(40000) throws OverflowException
                ' before the setter is entered.
                SetField(Me(dtBIL_088.Erro_N48Column), value, dtBIL_088.Erro_N48Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N49() As String
            Get
                ' On a deleted row this indexer read throws DeletedRowInaccessibleException, so
                ' the getter fails just as the setter does, and GetFieldString is never reached.
                Return GetFieldString(Me(dtBIL_088.Rich_N49Column), dtBIL_088.Rich_N49Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The old cell value is evaluated as an argument before the call, so SetField
                ' always receives the value the cell held before this assignment.
                SetField(Me(dtBIL_088.Rich_N49Column), value, dtBIL_088.Rich_N49Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N49() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N49Column), dtBIL_088.Comp_N49Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting Comp_N49 does not touch Rich_N49 or Erro_N49. Keeping the three values
                ' consistent is left to the code that assigns them.
                SetField(Me(dtBIL_088.Comp_N49Column), value, dtBIL_088.Comp_N49Column.ColumnName)
            End Set
        End Property
        Public Property Erro_N49() As Short
            Get
                ' The Erro accessors use GetFieldShort while their Rich and Comp neighbours use
                ' GetFieldString. When a set is added, the helper has to match the property's
                ' declared type.
                Return GetFieldShort(Me(dtBIL_088.Erro_N49Column), dtBIL_088.Erro_N49Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_N49Column), value, dtBIL_088.Erro_N49Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N71() As String
            Get
                ' Each getter evaluates its column object and indexes the row on every call, and
                ' this class holds no fields of its own. Reading Rich_N71 twice therefore performs
                ' two lookups, and every value lives only in the DataRow storage.
                Return GetFieldString(Me(dtBIL_088.Rich_N71Column), dtBIL_088.Rich_N71Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Rich_N71Column), value, dtBIL_088.Rich_N71Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N71() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N71Column), dtBIL_088.Comp_N71Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter writes straight through to the row via SetField, so there is no local
                ' copy that could fall out of step with the table's data.
                SetField(Me(dtBIL_088.Comp_N71Column), value, dtBIL_088.Comp_N71Column.ColumnName)
            End Set
        End Property
        Public Property Erro_N71() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_N71Column), dtBIL_088.Erro_N71Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_N71Column), value, dtBIL_088.Erro_N71Column.ColumnName)
            End Set
        End Property
        Public Property Rich_N99() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_N99Column), dtBIL_088.Rich_N99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Rich_N99Column), value, dtBIL_088.Rich_N99Column.ColumnName)
            End Set
        End Property
        Public Property Comp_N99() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_N99Column), dtBIL_088.Comp_N99Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Comp_N99Column), value, dtBIL_088.Comp_N99Column.ColumnName)
            End Set
        End Property
        Public Property Erro_N99() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_N99Column), dtBIL_088.Erro_N99Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_N99Column), value, dtBIL_088.Erro_N99Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same three-field set repeats for each suffix below. A new set needs bridator three
        ''' columns in the table as well as these accessors.
        ''' </summary>
        Public Property Rich_NA1() As String
            Get
                ' The suffixes run from N99 to NA1 through NA4 only as identifiers. Their order
                ' has no effect on how any accessor in this class behaves.
                Return GetFieldString(Me(dtBIL_088.Rich_NA1Column), dtBIL_088.Rich_NA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Renaming the Rich_NA1 property would not rename its column, because the property
                ' name and ColumnName are independent. The string passed to the base class stays
                ' the schema's name.
                SetField(Me(dtBIL_088.Rich_NA1Column), value, dtBIL_088.Rich_NA1Column.ColumnName)
            End Set
        End Property
        Public Property Comp_NA1() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_NA1Column), dtBIL_088.Comp_NA1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Comp_NA1Column), value, dtBIL_088.Comp_NA1Column.ColumnName)
            End Set
        End Property
        Public Property Erro_NA1() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_NA1Column), dtBIL_088.Erro_NA1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Assigning Nothing to this Short property passes 0, because Nothing converts to
                ' the type's default value. An absent error code therefore cannot be expressed
                ' through this setter.
                SetField(Me(dtBIL_088.Erro_NA1Column), value, dtBIL_088.Erro_NA1Column.ColumnName)
            End Set
        End Property
        Public Property Rich_NA2() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_NA2Column), dtBIL_088.Rich_NA2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Unlike the Short setters, this String setter receives Nothing unchanged. What a
                ' null text becomes in the cell is decided by SetField.
                SetField(Me(dtBIL_088.Rich_NA2Column), value, dtBIL_088.Rich_NA2Column.ColumnName)
            End Set
        End Property
        Public Property Comp_NA2() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_NA2Column), dtBIL_088.Comp_NA2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Comp_NA2Column), value, dtBIL_088.Comp_NA2Column.ColumnName)
            End Set
        End Property
        Public Property Erro_NA2() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_NA2Column), dtBIL_088.Erro_NA2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_NA2Column), value, dtBIL_088.Erro_NA2Column.ColumnName)
            End Set
        End Property
        Public Property Rich_NA3() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_NA3Column), dtBIL_088.Rich_NA3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Rich_NA3Column), value, dtBIL_088.Rich_NA3Column.ColumnName)
            End Set
        End Property
        Public Property Comp_NA3() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_NA3Column), dtBIL_088.Comp_NA3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Comp_NA3Column), value, dtBIL_088.Comp_NA3Column.ColumnName)
            End Set
        End Property
        Public Property Erro_NA3() As Short
            Get
                ' If the cell held a value that does not fit a Short, any failure would come from
                ' GetFieldShort, since this getter adds no check of its own.
                Return GetFieldShort(Me(dtBIL_088.Erro_NA3Column), dtBIL_088.Erro_NA3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_NA3Column), value, dtBIL_088.Erro_NA3Column.ColumnName)
            End Set
        End Property
        Public Property Rich_NA4() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Rich_NA4Column), dtBIL_088.Rich_NA4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Rich_NA4Column), value, dtBIL_088.Rich_NA4Column.ColumnName)
            End Set
        End Property
        Public Property Comp_NA4() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_NA4Column), dtBIL_088.Comp_NA4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Comp_NA4Column), value, dtBIL_088.Comp_NA4Column.ColumnName)
            End Set
        End Property
        Public Property Erro_NA4() As Short
            Get
                ' Erro_NA4 follows the same read path as the other error accessors, through its
                ' own column object on dtBIL_088.
                Return GetFieldShort(Me(dtBIL_088.Erro_NA4Column), dtBIL_088.Erro_NA4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_NA4Column), value, dtBIL_088.Erro_NA4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This pair has a Rich and a Comp accessor and no Erro accessor in this class.
        ''' </summary>
        Public Property Rich_B21() As String
            Get
                ' B21 does not follow the N-prefixed suffix pattern, but it is read the same way
                ' as every other set, through dedicated column objects on dtBIL_088.
                Return GetFieldString(Me(dtBIL_088.Rich_B21Column), dtBIL_088.Rich_B21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_088.Rich_B21Column), value, dtBIL_088.Rich_B21Column.ColumnName)
            End Set
        End Property
        Public Property Comp_B21() As String
            Get
                Return GetFieldString(Me(dtBIL_088.Comp_B21Column), dtBIL_088.Comp_B21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Setting Comp_B21 leaves Rich_B21 unchanged, just as the paired columns in the
                ' three-field sets are written independently.
                SetField(Me(dtBIL_088.Comp_B21Column), value, dtBIL_088.Comp_B21Column.ColumnName)
            End Set
        End Property
    End Class

End Class
