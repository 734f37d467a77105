' Exposes the columns of one row of the ds760_357 data set as typed properties. Most columns come
' in pairs that share a number suffix: a String code column and a Long value column. There are
' also two filler columns. Each getter reads the raw cell through the DataRow indexer, using the
' table's DataColumn object, and passes it with that column's name to GetFieldString or
' GetFieldlong from DataRowBase. Each setter passes the current cell, the new value and the name
' to SetField. Each Long column has two readers: a read/write property that passes False for
' bolNegative, and a read-only overload that takes the flag from the caller.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase

    Partial Public Class _760_357Row
        Inherits DataRowBase

        ''' <summary>
        ''' Value column 43 is declared here only in this read-only form, with the caller choosing
        ''' bolNegative. This class gives no parameterless property or code property numbered 43
        ''' beside it.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal43(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and bridator name are taken from the same DataColumn object, so they
                ' cannot disagree. Renaming the column in the table definition needs no change
                ' here.
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal43Column), dt760_357.F55_VarDimVal43Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter and setter of code column 44 address the cell by the DataColumn object, not
        ''' by a name string. The DataRow indexer therefore needs no name lookup, and a misspelled
        ''' name cannot point them at the wrong column.
        ''' </summary>
        Public Property F55_VarDimCod44() As String
            Get
                ' GetFieldString receives the raw cell Object, which is DBNull for a cell that was
                ' never set. Turning it into a String, and handling DBNull, happens inside that
                ' helper, not here.
                Return GetFieldString(Me(dt760_357.F55_VarDimCod44Column), dt760_357.F55_VarDimCod44Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod44Column), value, dt760_357.F55_VarDimCod44Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A trace: reading row.F55_VarDimVal44 calls GetFieldlong(cell, name, False), while
        ''' row.F55_VarDimVal44(True) binds to the read-only overload below and calls
        ''' GetFieldlong(cell, name, True). Both read the same cell.
        ''' </summary>
        Public Property F55_VarDimVal44() As Long
            Get
                ' The literal False fixes the flag for this accessor. A caller that needs the
                ' other reading must use the one-argument overload, because the Set side takes no
                ' flag at all.
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal44Column), dt760_357.F55_VarDimVal44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal44Column), value, dt760_357.F55_VarDimVal44Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload differs from the parameterless property only by its parameter list. It has
        ''' no Set, so an assignment such as row.F55_VarDimVal44(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal44(ByVal bolNegative As Boolean) As Long
            Get
                ' It uses the same column object and name as the parameterless Val44 getter, and
                ' only the third argument differs. A change to the column used by one of them must
                ' be made in the other as well.
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal44Column), dt760_357.F55_VarDimVal44Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code column 47 repeats the pattern of code column 44. The setter passes a Nothing string
        ''' on to SetField unchanged, because no check happens before the call.
        ''' </summary>
        Public Property F55_VarDimCod47() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod47Column), dt760_357.F55_VarDimCod47Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod47Column), value, dt760_357.F55_VarDimCod47Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Val47 setter takes no bolNegative flag and passes the Long exactly as given.
        ''' Whatever the flag changes on reading has no counterpart when writing.
        ''' </summary>
        Public Property F55_VarDimVal47() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal47Column), dt760_357.F55_VarDimVal47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal47Column), value, dt760_357.F55_VarDimVal47Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only reader for Val47 in which the caller chooses the flag; it cannot be assigned
        ''' to.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal47Column), dt760_357.F55_VarDimVal47Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code 50 and value 50 form the third pair. The suffixes 44, 47, 50 and 53 rise by three
        ''' in this class.
        ''' </summary>
        Public Property F55_VarDimCod50() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod50Column), dt760_357.F55_VarDimCod50Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod50Column), value, dt760_357.F55_VarDimCod50Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal50() As Long
            Get
                ' As with the other value columns, the plain getter always passes False. This
                ' keeps its result equal to Me.F55_VarDimVal50(False).
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal50Column), dt760_357.F55_VarDimVal50Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal50Column), value, dt760_357.F55_VarDimVal50Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The only path to Val50 with bolNegative set to True.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal50(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal50Column), dt760_357.F55_VarDimVal50Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code column 53 is the last of the pairs whose suffixes step by three. Its getter and
        ''' setter follow the same DataColumn-based access as the others.
        ''' </summary>
        Public Property F55_VarDimCod53() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod53Column), dt760_357.F55_VarDimCod53Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod53Column), value, dt760_357.F55_VarDimCod53Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal53() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal53Column), dt760_357.F55_VarDimVal53Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal53Column), value, dt760_357.F55_VarDimVal53Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flag overload for Val53 reads the same cell as the parameterless Val53 property.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal53(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal53Column), dt760_357.F55_VarDimVal53Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Filler01 is typed String, so it uses the same helpers as the code columns even though
        ''' its name does not follow the F55_VarDimCod pattern.
        ''' </summary>
        Public Property Filler01() As String
            Get
                Return GetFieldString(Me(dt760_357.Filler01Column), dt760_357.Filler01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.Filler01Column), value, dt760_357.Filler01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the dimension values, Filler02 passes False in bridator plain get, so the overload below
        ''' is the only way to ask for the negative reading.
        ''' </summary>
        Public Property Filler02() As Long
            Get
                ' Unlike Filler01, Filler02 is typed Long. It therefore goes through GetFieldlong
                ' and gets both the plain form and the flag form.
                Return GetFieldlong(Me(dt760_357.Filler02Column), dt760_357.Filler02Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.Filler02Column), value, dt760_357.Filler02Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Filler02 is declared exactly like the dimension value overloads, so callers can treat it
        ''' with the same two-form pattern.
        ''' </summary>
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.Filler02Column), dt760_357.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' From here the pairs run in consecutive suffixes, 55 through 60, each with a code
        ''' property, a read/write value property and a read-only flag overload.
        ''' </summary>
        Public Property F55_VarDimCod55() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod55Column), dt760_357.F55_VarDimCod55Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod55Column), value, dt760_357.F55_VarDimCod55Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Val55 getter and setter both pass the Val55 column object. Editing one column
        ''' reference without the other would read and write different cells.
        ''' </summary>
        Public Property F55_VarDimVal55() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal55Column), dt760_357.F55_VarDimVal55Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal55Column), value, dt760_357.F55_VarDimVal55Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' For Val55, callers that pass True get whatever GetFieldlong returns for that flag. The
        ''' stored cell is never changed by reading.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal55(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal55Column), dt760_357.F55_VarDimVal55Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F55_VarDimCod56() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod56Column), dt760_357.F55_VarDimCod56Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod56Column), value, dt760_357.F55_VarDimCod56Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For Val56, the setter and the plain getter are symmetric apart from the flag, which only
        ''' the getter passes.
        ''' </summary>
        Public Property F55_VarDimVal56() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal56Column), dt760_357.F55_VarDimVal56Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal56Column), value, dt760_357.F55_VarDimVal56Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Reading Val56 with an explicit flag goes through this overload.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal56(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal56Column), dt760_357.F55_VarDimVal56Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F55_VarDimCod57() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod57Column), dt760_357.F55_VarDimCod57Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod57Column), value, dt760_357.F55_VarDimCod57Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same layout as Val56, applied to the Val57 column.
        ''' </summary>
        Public Property F55_VarDimVal57() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal57Column), dt760_357.F55_VarDimVal57Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal57Column), value, dt760_357.F55_VarDimVal57Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flag overload for Val57 shares its column and name with the property just above.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal57(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal57Column), dt760_357.F55_VarDimVal57Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F55_VarDimCod58() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod58Column), dt760_357.F55_VarDimCod58Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod58Column), value, dt760_357.F55_VarDimCod58Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Val58 follows the same pattern: the getter passes False, and the setter passes the Long
        ''' as given.
        ''' </summary>
        Public Property F55_VarDimVal58() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal58Column), dt760_357.F55_VarDimVal58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal58Column), value, dt760_357.F55_VarDimVal58Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only with a caller-chosen flag. The overload for Val58 has no setter.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal58(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal58Column), dt760_357.F55_VarDimVal58Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property F55_VarDimCod59() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod59Column), dt760_357.F55_VarDimCod59Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod59Column), value, dt760_357.F55_VarDimCod59Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Val59 read/write property: GetFieldlong with False on read, SetField with the current
        ''' cell on write.
        ''' </summary>
        Public Property F55_VarDimVal59() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal59Column), dt760_357.F55_VarDimVal59Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal59Column), value, dt760_357.F55_VarDimVal59Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Flag overload for Val59.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal59(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal59Column), dt760_357.F55_VarDimVal59Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Code column 60 is the last code column in the row class. Its setter, like the others,
        ''' passes the current cell value to SetField along with the new one.
        ''' </summary>
        Public Property F55_VarDimCod60() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod60Column), dt760_357.F55_VarDimCod60Column.ColumnName)
            End Get
            Set(ByVal value As String)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimCod60Column), value, dt760_357.F55_VarDimCod60Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Val60 is the last read/write value property, with the same False-on-read rule.
        ''' </summary>
        Public Property F55_VarDimVal60() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal60Column), dt760_357.F55_VarDimVal60Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                'save without editing
                SetField(Me(dt760_357.F55_VarDimVal60Column), value, dt760_357.F55_VarDimVal60Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Closing flag overload for Val60. Any new value column added after it needs both forms to
        ''' keep the pattern the other value columns follow.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal60(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal60Column), dt760_357.F55_VarDimVal60Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
