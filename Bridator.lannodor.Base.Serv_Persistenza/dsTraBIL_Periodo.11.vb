Partial Public Class dsTraBIL_Periodo
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _BIL_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The two declaration confirmations are separate columns; setting one never changes the
        ''' other.
        ''' </summary>
        Public Property DichConfXXNPag() As String
            Get
                ' The getter looks the cell up through the row's indexer with the column object
                ' from dtBIL_001, then hands GetFieldString both the raw cell value and the
                ' column's name. Any handling of a null or missing value happens inside that
                ' helper, not in this property.
                Return GetFieldString(Me(dtBIL_001.DichConfXXNPagColumn), dtBIL_001.DichConfXXNPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the cell's current content, the new value and the column name, all
                ' from the one DichConfXXNPagColumn object. When copying this pattern for a new
                ' column, change all three references together so that reads and writes hit the
                ' same cell.
                SetField(Me(dtBIL_001.DichConfXXNPagColumn), value, dtBIL_001.DichConfXXNPagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This confirmation has its own column, so reading it never reflects a value written
        ''' through DichConfXXNPag. Both accessors use the same GetFieldString and SetField helpers
        ''' with this column's object and name.
        ''' </summary>
        Public Property DichConfAANPag() As String
            Get
                ' The value comes back exactly as GetFieldString returns it for this cell; no
                ' trimming or comparison happens here.
                Return GetFieldString(Me(dtBIL_001.DichConfAANPagColumn), dtBIL_001.DichConfAANPagColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.DichConfAANPagColumn), value, dtBIL_001.DichConfAANPagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Change date, time and operator are three independent string columns with no parsing or
        ''' validation here. Writing one without the others leaves the change record out of step.
        ''' </summary>
        Public Property Var_Data() As String
            Get
                Return GetFieldString(Me(dtBIL_001.Var_DataColumn), dtBIL_001.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.Var_DataColumn), value, dtBIL_001.Var_DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the time part of the change record, stored as plain text beside Var_Data. The
        ''' property neither combines it with the date nor checks its format.
        ''' </summary>
        Public Property Var_Ora() As String
            Get
                Return GetFieldString(Me(dtBIL_001.Var_OraColumn), dtBIL_001.Var_OraColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This setter writes only the time cell. Updating the time alone leaves the date
                ' and operator cells holding the previous values.
                SetField(Me(dtBIL_001.Var_OraColumn), value, dtBIL_001.Var_OraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the operator column of the change record. Like the date and time, the value
        ''' passes straight through to the cell with no length or content check.
        ''' </summary>
        Public Property Var_SiglaOp() As String
            Get
                Return GetFieldString(Me(dtBIL_001.Var_SiglaOpColumn), dtBIL_001.Var_SiglaOpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.Var_SiglaOpColumn), value, dtBIL_001.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False as the last GetFieldlong argument; use the
        ''' overload below to pass True. The setter stores the Long as given, with no range or sign
        ''' check.
        ''' </summary>
        Public Property ID_Posizione() As Long
            Get
                ' The third argument is fixed at False, so this getter always returns the same
                ' value as ID_Posizione(False) for the same cell. Whatever the flag changes is
                ' decided inside GetFieldlong.
                Return GetFieldlong(Me(dtBIL_001.ID_PosizioneColumn), dtBIL_001.ID_PosizioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Long goes to the same SetField helper the string properties use, with the
                ' ID_Posizione column's object and name. Reading it back goes through
                ' GetFieldlong, so read and write are not plain mirror images here.
                SetField(Me(dtBIL_001.ID_PosizioneColumn), value, dtBIL_001.ID_PosizioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload passes bolNegative to GetFieldlong unchanged. VB treats
        ''' ID_Posizione and ID_Posizione(flag) as separate overloads, so writes still go through
        ''' the parameterless property.
        ''' </summary>
        Public ReadOnly Property ID_Posizione(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload reads the same ID_Posizione cell as the parameterless property.
                ' Two calls with different flags can therefore return different results from one
                ' stored value, and only GetFieldlong decides how they differ.
                Return GetFieldlong(Me(dtBIL_001.ID_PosizioneColumn), dtBIL_001.ID_PosizioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This column holds a single text value that is passed through unchanged in both
        ''' directions, like the other string columns in this row.
        ''' </summary>
        Public Property ProfCodAnaInt() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ProfCodAnaIntColumn), dtBIL_001.ProfCodAnaIntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ProfCodAnaIntColumn), value, dtBIL_001.ProfCodAnaIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Birth dates are stored as text exactly as supplied; no date conversion or format check
        ''' happens in this accessor.
        ''' </summary>
        Public Property DatNasAmm() As String
            Get
                ' The birth date comes back as stored text. Any comparison or arithmetic on it
                ' needs conversion by the caller.
                Return GetFieldString(Me(dtBIL_001.DatNasAmmColumn), dtBIL_001.DatNasAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is written as given, so an empty or malformed date is stored without
                ' any error from this property.
                SetField(Me(dtBIL_001.DatNasAmmColumn), value, dtBIL_001.DatNasAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Municipality code and name sit in separate columns, and each setter writes only bridator own.
        ''' Changing CodComAmm leaves ComAmm as it was, so callers must set both to keep them
        ''' consistent. The same holds for the liquidator and each fellow liquidator.
        ''' </summary>
        Public Property CodComAmm() As String
            Get
                ' The municipality code is read independently of ComAmm. For example, if CodComAmm
                ' is set to a new code while ComAmm still holds the old name, the getters return
                ' that mismatched pair.
                Return GetFieldString(Me(dtBIL_001.CodComAmmColumn), dtBIL_001.CodComAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComAmmColumn), value, dtBIL_001.CodComAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the municipality-name half of the pair described above CodComAmm. Its setter
        ''' touches only ComAmm's column.
        ''' </summary>
        Public Property ComAmm() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComAmmColumn), dtBIL_001.ComAmmColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComAmmColumn), value, dtBIL_001.ComAmmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The liquidator's birth date is text, handled the same way as DatNasAmm, with no
        ''' conversion or validation.
        ''' </summary>
        Public Property DatNasLiq() As String
            Get
                Return GetFieldString(Me(dtBIL_001.DatNasLiqColumn), dtBIL_001.DatNasLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.DatNasLiqColumn), value, dtBIL_001.DatNasLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the liquidator's municipality code. It has to be kept in line with ComLiq by the
        ''' caller, because neither setter updates the other.
        ''' </summary>
        Public Property CodComLiq() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComLiqColumn), dtBIL_001.CodComLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComLiqColumn), value, dtBIL_001.CodComLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the liquidator's municipality name, paired with CodComLiq.
        ''' </summary>
        Public Property ComLiq() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComLiqColumn), dtBIL_001.ComLiqColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComLiqColumn), value, dtBIL_001.ComLiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fellow liquidators occupy fixed numbered slots, each with bridator own columns, not a
        ''' collection. Adding another slot means new columns and new properties, and empty slots
        ''' are just unset columns.
        ''' </summary>
        Public Property DatNasColleLiqui1() As String
            Get
                ' Slot 1's birth date is read from its own numbered column. The slot number exists
                ' only in the column and property names, so slots cannot be iterated over with an
                ' index.
                Return GetFieldString(Me(dtBIL_001.DatNasColleLiqui1Column), dtBIL_001.DatNasColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.DatNasColleLiqui1Column), value, dtBIL_001.DatNasColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 1's municipality code, paired with ComColleLiqui1 in the same way as
        ''' CodComAmm and ComAmm.
        ''' </summary>
        Public Property CodComColleLiqui1() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComColleLiqui1Column), dtBIL_001.CodComColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComColleLiqui1Column), value, dtBIL_001.CodComColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 1's municipality name.
        ''' </summary>
        Public Property ComColleLiqui1() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComColleLiqui1Column), dtBIL_001.ComColleLiqui1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComColleLiqui1Column), value, dtBIL_001.ComColleLiqui1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 2 repeats slot 1's three columns: birth date, municipality code and municipality
        ''' name. A typo in any column reference here would silently read or write another slot's
        ''' data.
        ''' </summary>
        Public Property DatNasColleLiqui2() As String
            Get
                Return GetFieldString(Me(dtBIL_001.DatNasColleLiqui2Column), dtBIL_001.DatNasColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.DatNasColleLiqui2Column), value, dtBIL_001.DatNasColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 2's municipality code.
        ''' </summary>
        Public Property CodComColleLiqui2() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComColleLiqui2Column), dtBIL_001.CodComColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComColleLiqui2Column), value, dtBIL_001.CodComColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 2's municipality name.
        ''' </summary>
        Public Property ComColleLiqui2() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComColleLiqui2Column), dtBIL_001.ComColleLiqui2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComColleLiqui2Column), value, dtBIL_001.ComColleLiqui2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 3 follows the same three-column pattern. Each getter and setter must name the
        ''' slot-3 column in both the indexer and the ColumnName argument.
        ''' </summary>
        Public Property DatNasColleLiqui3() As String
            Get
                Return GetFieldString(Me(dtBIL_001.DatNasColleLiqui3Column), dtBIL_001.DatNasColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.DatNasColleLiqui3Column), value, dtBIL_001.DatNasColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 3's municipality code.
        ''' </summary>
        Public Property CodComColleLiqui3() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComColleLiqui3Column), dtBIL_001.CodComColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComColleLiqui3Column), value, dtBIL_001.CodComColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 3's municipality name.
        ''' </summary>
        Public Property ComColleLiqui3() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComColleLiqui3Column), dtBIL_001.ComColleLiqui3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComColleLiqui3Column), value, dtBIL_001.ComColleLiqui3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Slot 4 follows the same three-column pattern, reading and writing only the slot-4
        ''' columns.
        ''' </summary>
        Public Property DatNasColleLiqui4() As String
            Get
                Return GetFieldString(Me(dtBIL_001.DatNasColleLiqui4Column), dtBIL_001.DatNasColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.DatNasColleLiqui4Column), value, dtBIL_001.DatNasColleLiqui4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 4's municipality code.
        ''' </summary>
        Public Property CodComColleLiqui4() As String
            Get
                Return GetFieldString(Me(dtBIL_001.CodComColleLiqui4Column), dtBIL_001.CodComColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.CodComColleLiqui4Column), value, dtBIL_001.CodComColleLiqui4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 4's municipality name.
        ''' </summary>
        Public Property ComColleLiqui4() As String
            Get
                Return GetFieldString(Me(dtBIL_001.ComColleLiqui4Column), dtBIL_001.ComColleLiqui4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtBIL_001.ComColleLiqui4Column), value, dtBIL_001.ComColleLiqui4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is slot 5's birth date, built the same way as the earlier slots' birth-date
        ''' properties, with its own numbered column.
        ''' </summary>
        Public Property DatNasColleLiqui5() As String
            Get
                Return GetFieldString(Me(dtBIL_001.DatNasColleLiqui5Column), dtBIL_001.DatNasColleLiqui5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter writes the given string into the slot-5 birth-date cell without any
                ' format check.
                SetField(Me(dtBIL_001.DatNasColleLiqui5Column), value, dtBIL_001.DatNasColleLiqui5Column.ColumnName)
            End Set
        End Property

    End Class

End Class
