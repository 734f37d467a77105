' Exposes the fields of one row of the ds760_355 dataset as typed properties, so callers read and
' write cells by name rather than by looking up columns. Most fields come in numbered pairs: a
' String code property and a Long value property. Filler01 and Filler02 sit between the pairs and
' follow the same pattern. Every accessor finds its column through the row's dt760_355 table
' reference, reads with GetFieldString or GetFieldlong and writes with SetField, so those base
' helpers decide conversion and empty-cell handling the same way for all columns. Every Long
' column except F55_VarDimVal47 also has a read-only overload that passes a bolNegative flag
' through to GetFieldlong.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    Partial Public Class _760_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless getter always passes False for bolNegative, so reading F55_VarDimVal31
        ''' gives the same result as F55_VarDimVal31(False). Only the overload below can ask
        ''' GetFieldlong for the True case.
        ''' </summary>
        Public Property F55_VarDimVal31() As Long
            Get
                ' GetFieldlong receives the row's cell for this column and the column's name, so
                ' both the value and its identity come from the same column object.
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal31Column), dt760_355.F55_VarDimVal31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting a value column leaves bridator paired code column untouched. Callers that
                ' change a code together with bridator value must set both properties.
                SetField(Me(dt760_355.F55_VarDimVal31Column), value, dt760_355.F55_VarDimVal31Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells the two properties apart by their argument lists. F55_VarDimVal31 with no
        ''' argument binds to the read/write form, while F55_VarDimVal31(True) binds to this
        ''' read-only one. Assigning through the argument form does not compile, so writes always
        ''' use the plain form.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal31(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal31Column), dt760_355.F55_VarDimVal31Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Each code column is read and written independently of bridator value column. An empty or null
        ''' code does not clear or reset the value beside it.
        ''' </summary>
        Public Property F55_VarDimCod32() As String
            Get
                ' Reads go through GetFieldString, so whatever it returns for an empty or missing
                ' cell is what callers see here. This property adds no check of its own.
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod32Column), dt760_355.F55_VarDimCod32Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the current cell for the column, the new text and the column name,
                ' in that order. It is the same call shape every setter in this class uses.
                SetField(Me(dt760_355.F55_VarDimCod32Column), value, dt760_355.F55_VarDimCod32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting F55_VarDimVal32 to 5 and reading it back runs SetField and then GetFieldlong on
        ''' the same column. Any change to the number between the two comes from those helpers, not
        ''' from this property.
        ''' </summary>
        Public Property F55_VarDimVal32() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal32Column), dt760_355.F55_VarDimVal32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal32Column), value, dt760_355.F55_VarDimVal32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True here differs from the plain getter only in the flag handed to GetFieldlong.
        ''' The column and cell are the same.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal32(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal32Column), dt760_355.F55_VarDimVal32Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' F55_VarDimCod33 pairs by number with F55_VarDimVal33 below. Renaming or renumbering one
        ''' without the other breaks the pairing that callers rely on when they set both.
        ''' </summary>
        Public Property F55_VarDimCod33() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod33Column), dt760_355.F55_VarDimCod33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod33Column), value, dt760_355.F55_VarDimCod33Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writes to F55_VarDimVal33 change only its own column, so a caller that updates the
        ''' matching code must also set F55_VarDimCod33.
        ''' </summary>
        Public Property F55_VarDimVal33() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal33Column), dt760_355.F55_VarDimVal33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal33Column), value, dt760_355.F55_VarDimVal33Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only by design: the bolNegative overload only reads, and all writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal33Column), dt760_355.F55_VarDimVal33Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The code and value numbering jumps from 34 to 37 and again later. Properties exist only
        ''' for the numbers declared here, so a missing number has no accessor.
        ''' </summary>
        Public Property F55_VarDimCod34() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod34Column), dt760_355.F55_VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod34Column), value, dt760_355.F55_VarDimCod34Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F55_VarDimVal34 follows the same SetField and GetFieldlong route as every other Long
        ''' column, so a change to those helpers affects it and all its neighbours at once.
        ''' </summary>
        Public Property F55_VarDimVal34() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal34Column), dt760_355.F55_VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal34Column), value, dt760_355.F55_VarDimVal34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal34Column), dt760_355.F55_VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' F55_VarDimCod37 reads and writes exactly like the other code properties, going through
        ''' GetFieldString and SetField with its own column.
        ''' </summary>
        Public Property F55_VarDimCod37() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod37Column), dt760_355.F55_VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod37Column), value, dt760_355.F55_VarDimCod37Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Adding a new pair means copying this shape. Each column needs a getter and setter on its
        ''' own column object, and Long columns also need the bolNegative overload, or reads of that
        ''' column can only pass False.
        ''' </summary>
        Public Property F55_VarDimVal37() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal37Column), dt760_355.F55_VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal37Column), value, dt760_355.F55_VarDimVal37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal37Column), dt760_355.F55_VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Like each code property, this one has no overload, because GetFieldString takes no flag.
        ''' </summary>
        Public Property F55_VarDimCod38() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod38Column), dt760_355.F55_VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod38Column), value, dt760_355.F55_VarDimCod38Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal38() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal38Column), dt760_355.F55_VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal38Column), value, dt760_355.F55_VarDimVal38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal38Column), dt760_355.F55_VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Filler01 is a String column with no numbered partner. It still goes through the same
        ''' GetFieldString and SetField route, so it behaves like any code property.
        ''' </summary>
        Public Property Filler01() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.Filler01Column), dt760_355.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.Filler01Column), value, dt760_355.Filler01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler02 is a Long column handled exactly like the numbered values: the plain getter
        ''' passes False and writes go through SetField.
        ''' </summary>
        Public Property Filler02() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.Filler02Column), dt760_355.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.Filler02Column), value, dt760_355.Filler02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler02 also keeps the bolNegative overload, so it can be read in both modes like the
        ''' numbered value columns.
        ''' </summary>
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.Filler02Column), dt760_355.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Numbering resumes at 40 after the filler columns. Property order here has no effect on
        ''' the data, since each accessor names its column directly.
        ''' </summary>
        Public Property F55_VarDimCod40() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod40Column), dt760_355.F55_VarDimCod40Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod40Column), value, dt760_355.F55_VarDimCod40Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value properties hold Long, so any column value GetFieldlong returns must fit a 64-bit
        ''' signed integer for the getter to succeed.
        ''' </summary>
        Public Property F55_VarDimVal40() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal40Column), dt760_355.F55_VarDimVal40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal40Column), value, dt760_355.F55_VarDimVal40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal40Column), dt760_355.F55_VarDimVal40Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The 40–42 pairs form one run. Each code/value pair is still read and written on its own,
        ''' with no call linking them.
        ''' </summary>
        Public Property F55_VarDimCod41() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod41Column), dt760_355.F55_VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod41Column), value, dt760_355.F55_VarDimCod41Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal41() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal41Column), dt760_355.F55_VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal41Column), value, dt760_355.F55_VarDimVal41Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal41Column), dt760_355.F55_VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Column lookups go through dt760_355 on every access rather than being cached in the row,
        ''' so each read sees the table's current column objects.
        ''' </summary>
        Public Property F55_VarDimCod42() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod42Column), dt760_355.F55_VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod42Column), value, dt760_355.F55_VarDimCod42Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal42() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal42Column), dt760_355.F55_VarDimVal42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal42Column), value, dt760_355.F55_VarDimVal42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal42Column), dt760_355.F55_VarDimVal42Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' After 42 the numbering jumps to 46. As before, only numbers declared here have
        ''' accessors.
        ''' </summary>
        Public Property F55_VarDimCod46() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod46Column), dt760_355.F55_VarDimCod46Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod46Column), value, dt760_355.F55_VarDimCod46Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal46() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal46Column), dt760_355.F55_VarDimVal46Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_355.F55_VarDimVal46Column), value, dt760_355.F55_VarDimVal46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal46Column), dt760_355.F55_VarDimVal46Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' F55_VarDimCod47 is the last code property and is handled exactly like the earlier ones.
        ''' </summary>
        Public Property F55_VarDimCod47() As String
            Get
                Return GetFieldString(Me(Me.dt760_355.F55_VarDimCod47Column), dt760_355.F55_VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_355.F55_VarDimCod47Column), value, dt760_355.F55_VarDimCod47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads of this column through this property always pass False for bolNegative, since no
        ''' flagged form of F55_VarDimVal47 is declared here. The Overloads keyword does not change
        ''' what the getter or setter does.
        ''' </summary>
        Public Overloads Property F55_VarDimVal47() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_355.F55_VarDimVal47Column), dt760_355.F55_VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the other value setters, this writes only the F55_VarDimVal47 column and
                ' leaves F55_VarDimCod47 as it was.
                SetField(Me(dt760_355.F55_VarDimVal47Column), value, dt760_355.F55_VarDimVal47Column.ColumnName)
            End Set
        End Property

    End Class

End Class
