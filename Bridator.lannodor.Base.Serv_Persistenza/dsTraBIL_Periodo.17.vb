Partial Public Class dsTraBIL_Periodo
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every property in this class follows one pattern: the same column object supplies both
        ''' the cell and the name handed to the base row. When adding or editing a property, keep
        ''' all three column references (getter cell, setter cell, column name) on the same column.
        ''' A mix-up would read or write one field while the base reports it under another field's
        ''' name.
        ''' </summary>
        Public Property CapResAmmiCon2() As String
            Get
                ' Converting the raw cell to String, including a DBNull cell, is left to
                ' GetFieldString in the base row. What an unset field returns is decided there,
                ' not here. The name comes from the column itself rather than a literal, so a
                ' column rename in the table keeps this call in step.
                Return GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon2Column), Me.dtBIL_001.CapResAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value goes to the base unchanged, with no trimming, length check or format
                ' check in this class. The current cell content is passed along with the new
                ' value, so any comparison or change tracking happens in SetField.
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon2Column), value, Me.dtBIL_001.CapResAmmiCon2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every accessor here, this one reaches its cell through the DataRow indexer that
        ''' takes a DataColumn object, not a name string. That indexer rejects a column that does
        ''' not belong to this row's table, so the column must come from the same dtBIL_001 instance
        ''' that owns the row.
        ''' </summary>
        Public Property IndResAmmiCon2() As String
            Get
                ' Me(...) is evaluated before GetFieldString is entered, so the base receives the
                ' raw cell object, which is DBNull.Value for an unset field. On a row whose
                ' RowState is Deleted, the indexer itself throws DeletedRowInaccessibleException,
                ' so the base never gets to handle that case.
                Return GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon2Column), Me.dtBIL_001.IndResAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument is an indexer expression. If SetField declares that parameter
                ' ByRef, Visual Basic copies whatever SetField leaves in it back into the cell
                ' after the call returns. That is how a new value can reach the row without this
                ' setter assigning to Me(...) itself.
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon2Column), value, Me.dtBIL_001.IndResAmmiCon2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each field is read and written on its own. Setting one property never clears, copies or
        ''' checks another field with the same suffix.
        ''' </summary>
        Public Property TelefonoAmmiCon2() As String
            Get
                ' The name passed is the column's ColumnName at the moment of the call, so the
                ' base always sees the table's current name, even after a rename made at run time.
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon2Column), Me.dtBIL_001.TelefonoAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing value is handed to SetField as it is. Whether it ends up as
                ' DBNull.Value, an empty string or an error is decided in the base row.
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon2Column), value, Me.dtBIL_001.TelefonoAmmiCon2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No address syntax is checked here. A value without an "@" is stored exactly as given, so
        ''' any validation has to happen before the setter or inside SetField.
        ''' </summary>
        Public Property EMailAmmiCon2() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon2Column), Me.dtBIL_001.EMailAmmiCon2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon2Column), value, Me.dtBIL_001.EMailAmmiCon2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Tax codes are plain text here, so any check on their length or characters must be done
        ''' by the caller or the base row.
        ''' </summary>
        Public Property CodFisAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon3Column), Me.dtBIL_001.CodFisAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Because the value passes through unchanged, a lower-case and an upper-case
                ' spelling of the same code are stored as two different strings unless SetField
                ' changes them.
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon3Column), value, Me.dtBIL_001.CodFisAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComResAmmiCon3 and ComResAmmiCon3 are separate columns with no link kept here. A
        ''' caller that changes one has to set the other itself if the two are meant to agree.
        ''' </summary>
        Public Property CodComResAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon3Column), Me.dtBIL_001.CodComResAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon3Column), value, Me.dtBIL_001.CodComResAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon3Column), Me.dtBIL_001.ComResAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon3Column), value, Me.dtBIL_001.ComResAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Length is not limited in this class. If the underlying DataColumn has a MaxLength, the
        ''' DataTable enforces it when the cell is assigned and throws ArgumentException for a
        ''' longer string.
        ''' </summary>
        Public Property PrResAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon3Column), Me.dtBIL_001.PrResAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon3Column), value, Me.dtBIL_001.PrResAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Postal codes are held as text so leading zeros survive. For example, "01234" kept in a
        ''' numeric column would read back as 1234.
        ''' </summary>
        Public Property CapResAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon3Column), Me.dtBIL_001.CapResAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Surrounding spaces are kept as well: " 01234 " is stored with its spaces. A
                ' later comparison against "01234" therefore fails unless the caller trims first.
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon3Column), value, Me.dtBIL_001.CapResAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiCon3() As String
            Get
                ' Address text can contain commas, quotes or line breaks. The getter returns them
                ' untouched, so any code that writes this value into a delimited format must
                ' escape it itself.
                Return GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon3Column), Me.dtBIL_001.IndResAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon3Column), value, Me.dtBIL_001.IndResAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Phone numbers stay text for the same reason: a leading zero or a "+" prefix would be
        ''' lost in a numeric type.
        ''' </summary>
        Public Property TelefonoAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon3Column), Me.dtBIL_001.TelefonoAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon3Column), value, Me.dtBIL_001.TelefonoAmmiCon3Column.ColumnName)
            End Set
        End Property

        Public Property EMailAmmiCon3() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon3Column), Me.dtBIL_001.EMailAmmiCon3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon3Column), value, Me.dtBIL_001.EMailAmmiCon3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The suffix 4 group repeats the suffix 3 layout field for field, in the same order. A
        ''' change to how one group's columns are read or written should be repeated in every group
        ''' so they stay alike.
        ''' </summary>
        Public Property CodFisAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon4Column), Me.dtBIL_001.CodFisAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon4Column), value, Me.dtBIL_001.CodFisAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because the name handed to the base is taken from the column, errors or tracking raised
        ''' for this field carry CodComResAmmiCon4's column name. If the column reference is copied
        ''' wrongly from the suffix 3 block, that name is wrong as well.
        ''' </summary>
        Public Property CodComResAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon4Column), Me.dtBIL_001.CodComResAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon4Column), value, Me.dtBIL_001.CodComResAmmiCon4Column.ColumnName)
            End Set
        End Property

        Public Property ComResAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon4Column), Me.dtBIL_001.ComResAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon4Column), value, Me.dtBIL_001.ComResAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is treated as plain text. Nothing here requires a fixed length or upper case,
        ''' so "ab" and "AB" are both accepted and kept apart.
        ''' </summary>
        Public Property PrResAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon4Column), Me.dtBIL_001.PrResAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon4Column), value, Me.dtBIL_001.PrResAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same text rule applies as for CapResAmmiCon3. With a String column, "01234" written
        ''' here reads back as "01234", and the getter adds no padding to shorter input such as
        ''' "1234".
        ''' </summary>
        Public Property CapResAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon4Column), Me.dtBIL_001.CapResAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon4Column), value, Me.dtBIL_001.CapResAmmiCon4Column.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon4Column), Me.dtBIL_001.IndResAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon4Column), value, Me.dtBIL_001.IndResAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other telephone fields, separators such as spaces, dots or dashes are stored
        ''' as typed. Two spellings of one number compare as different strings.
        ''' </summary>
        Public Property TelefonoAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon4Column), Me.dtBIL_001.TelefonoAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon4Column), value, Me.dtBIL_001.TelefonoAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter and setter each fetch the column from dtBIL_001 twice, once for the cell and
        ''' once for its name. Both fetches must name the same column property, or the name reported
        ''' to the base would not match the cell being used.
        ''' </summary>
        Public Property EMailAmmiCon4() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.EMailAmmiCon4Column), Me.dtBIL_001.EMailAmmiCon4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.EMailAmmiCon4Column), value, Me.dtBIL_001.EMailAmmiCon4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The suffix 5 group starts here with the same per-field pattern, so everything said about
        ''' CodFisAmmiCon3 holds for this column too.
        ''' </summary>
        Public Property CodFisAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodFisAmmiCon5Column), Me.dtBIL_001.CodFisAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodFisAmmiCon5Column), value, Me.dtBIL_001.CodFisAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property CodComResAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CodComResAmmiCon5Column), Me.dtBIL_001.CodComResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CodComResAmmiCon5Column), value, Me.dtBIL_001.CodComResAmmiCon5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ComResAmmiCon5 is independent of CodComResAmmiCon5 in this class. Writing one never
        ''' updates the other.
        ''' </summary>
        Public Property ComResAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.ComResAmmiCon5Column), Me.dtBIL_001.ComResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.ComResAmmiCon5Column), value, Me.dtBIL_001.ComResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property PrResAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.PrResAmmiCon5Column), Me.dtBIL_001.PrResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.PrResAmmiCon5Column), value, Me.dtBIL_001.PrResAmmiCon5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Leading zeros survive only as long as the column's DataType stays String. A numeric type
        ''' would make the indexer convert "01234" to 1234 before storage.
        ''' </summary>
        Public Property CapResAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.CapResAmmiCon5Column), Me.dtBIL_001.CapResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.CapResAmmiCon5Column), value, Me.dtBIL_001.CapResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property IndResAmmiCon5() As String
            Get
                Return GetFieldString(Me(Me.dtBIL_001.IndResAmmiCon5Column), Me.dtBIL_001.IndResAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.IndResAmmiCon5Column), value, Me.dtBIL_001.IndResAmmiCon5Column.ColumnName)
            End Set
        End Property

        Public Property TelefonoAmmiCon5() As String
            Get
                ' This getter and the setter below close the class. Any property added after them
                ' must follow the same three-column-reference pattern described at the top of the
                ' class.
                Return GetFieldString(Me(Me.dtBIL_001.TelefonoAmmiCon5Column), Me.dtBIL_001.TelefonoAmmiCon5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_001.TelefonoAmmiCon5Column), value, Me.dtBIL_001.TelefonoAmmiCon5Column.ColumnName)
            End Set
        End Property
    End Class

End Class
