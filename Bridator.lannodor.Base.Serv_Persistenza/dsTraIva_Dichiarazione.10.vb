' Typed read and write access to the columns of one IVA_001 row in the dsTraIva_Dichiarazione data
' set, covering the Inc4 and Inc5 groups of person and address fields. Each getter reads its cell
' through the GetFieldString or GetFieldShort helper of DataRowBase, passing both the cell and the
' column name. Each setter passes the value to SetField the same way. The only state is the row
' itself, and no property depends on another or needs calls in a set order. The sex and
' subject-type columns accept only fixed choices. Their setters show a modal message for any other
' value and return without storing it.
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
Inherits DataSetBase
    Partial Public Class _IVA_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Both accessors index the row with the column object from dtIVA_001 and give the base
        ''' helper that column's name too. Every property in the file follows this pattern, so a new
        ''' column needs the same two arguments in its getter and setter.
        ''' </summary>
        Public Property SessoInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.SessoInc4Column), dtIVA_001.SessoInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Only blank, M or F are meant to pass here. A refused value is not written. The
                ' setter returns normally after the warning, so the caller gets no exception and
                ' the column keeps bridator earlier value. A Nothing value skips the check and
                ' clears the column.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    ' The split yields exactly three entries: a single space, M and F. The match
                    ' is exact and case-sensitive, so m, f or a string of any other length is
                    ' reported here. The dialog is modal and opens inside the setter, so whatever
                    ' assigns the property stops until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc4 della tabella IVA_001", Value.ToString))
                    Return
                End If
                ' Reached only for Nothing, a single space, M or F. The check guards writes alone,
                ' and the getter above does no check, so it returns whatever the column already
                ' holds.
                SetField(Me(dtIVA_001.SessoInc4Column), Value, dtIVA_001.SessoInc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The birth date is kept as text, and nothing in this class parses it or checks its
        ''' format. Any string, including a malformed one, is handed to SetField unchanged.
        ''' </summary>
        Public Property DatNasInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatNasInc4Column), dtIVA_001.DatNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatNasInc4Column), Value, dtIVA_001.DatNasInc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The code and the name of the birth municipality are separate columns. Setting one here
        ''' never updates the other, so a caller that changes one must keep them consistent itself.
        ''' </summary>
        Public Property CodComNasInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodComNasInc4Column), dtIVA_001.CodComNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodComNasInc4Column), Value, dtIVA_001.CodComNasInc4Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ComNasInc4Column), dtIVA_001.ComNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ComNasInc4Column), Value, dtIVA_001.ComNasInc4Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ProNasInc4Column), dtIVA_001.ProNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ProNasInc4Column), Value, dtIVA_001.ProNasInc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the string columns, this one is read through GetFieldShort, and its setter takes
        ''' a Short.
        ''' </summary>
        Public Property TipoSoggInc4() As Short
            Get
                Return GetFieldShort(Me(dtIVA_001.TipoSoggInc4Column), dtIVA_001.TipoSoggInc4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed values are matched as a substring of the whole text, not as split
                ' entries. This works because each allowed entry is one character and a Short
                ' never prints a pipe. For example, 3 gives "3", which is found, so it passes. 7
                ' gives "7" and 10 gives "10", and neither appears, so both are refused. Only 0
                ' through 4 pass.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' The message shows the number as Short.ToString prints it, for example "-1"
                    ' or "12".
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc4 della tabella IVA_001", Value.ToString))
                    Return
                End If
                ' Only values 0 to 4 reach the store. A refused value leaves the column as it was.
                SetField(Me(dtIVA_001.TipoSoggInc4Column), Value, dtIVA_001.TipoSoggInc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' None of the residence columns from here to the phone number are validated in this class.
        ''' Any text, Nothing included, goes straight to SetField.
        ''' </summary>
        Public Property CodComResInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodComResInc4Column), dtIVA_001.CodComResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodComResInc4Column), Value, dtIVA_001.CodComResInc4Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ComResInc4Column), dtIVA_001.ComResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ComResInc4Column), Value, dtIVA_001.ComResInc4Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ProResInc4Column), dtIVA_001.ProResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ProResInc4Column), Value, dtIVA_001.ProResInc4Column.ColumnName)
            End Set
        End Property

        Public Property IndResInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.IndResInc4Column), dtIVA_001.IndResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.IndResInc4Column), Value, dtIVA_001.IndResInc4Column.ColumnName)
            End Set
        End Property

        Public Property CapResInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CapResInc4Column), dtIVA_001.CapResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CapResInc4Column), Value, dtIVA_001.CapResInc4Column.ColumnName)
            End Set
        End Property

        Public Property TelefonoInc4() As String
            Get
                Return GetFieldString(Me(dtIVA_001.TelefonoInc4Column), dtIVA_001.TelefonoInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.TelefonoInc4Column), Value, dtIVA_001.TelefonoInc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Inc5 group repeats the Inc4 person columns and adds a code and separate change dates
        ''' and times, all stored as plain text.
        ''' </summary>
        Public Property CodAnaInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodAnaInc5Column), dtIVA_001.CodAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodAnaInc5Column), Value, dtIVA_001.CodAnaInc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The change date and the change time are independent string columns, and nothing here
        ''' keeps them in step. A caller that records a change must set both.
        ''' </summary>
        Public Property DatVarCarInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatVarCarInc5Column), dtIVA_001.DatVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatVarCarInc5Column), Value, dtIVA_001.DatVarCarInc5Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.OraVarCarInc5Column), dtIVA_001.OraVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.OraVarCarInc5Column), Value, dtIVA_001.OraVarCarInc5Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatVarAnaInc5Column), dtIVA_001.DatVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatVarAnaInc5Column), Value, dtIVA_001.DatVarAnaInc5Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.OraVarAnaInc5Column), dtIVA_001.OraVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.OraVarAnaInc5Column), Value, dtIVA_001.OraVarAnaInc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The tax code is not checked for length or content here. Any validation of it has to
        ''' happen before this setter is called.
        ''' </summary>
        Public Property CodFisInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodFisInc5Column), dtIVA_001.CodFisInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodFisInc5Column), Value, dtIVA_001.CodFisInc5Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CognomeInc5Column), dtIVA_001.CognomeInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CognomeInc5Column), Value, dtIVA_001.CognomeInc5Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.NomeInc5Column), dtIVA_001.NomeInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.NomeInc5Column), Value, dtIVA_001.NomeInc5Column.ColumnName)
            End Set
        End Property

        Public Property SessoInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.SessoInc5Column), dtIVA_001.SessoInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same rule as SessoInc4: blank, M or F are meant to pass. A refused value is
                ' shown to the user and not stored. Nothing skips the check and clears the column.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    ' The message names SessoInc5, so a refusal can be traced to this column
                    ' rather than to SessoInc4, whose check is otherwise identical.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc5 della tabella IVA_001", Value.ToString))
                    Return
                End If
                SetField(Me(dtIVA_001.SessoInc5Column), Value, dtIVA_001.SessoInc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like DatNasInc4, this is free text with no date check.
        ''' </summary>
        Public Property DatNasInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.DatNasInc5Column), dtIVA_001.DatNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.DatNasInc5Column), Value, dtIVA_001.DatNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property CodComNasInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.CodComNasInc5Column), dtIVA_001.CodComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.CodComNasInc5Column), Value, dtIVA_001.CodComNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ComNasInc5Column), dtIVA_001.ComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ComNasInc5Column), Value, dtIVA_001.ComNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc5() As String
            Get
                Return GetFieldString(Me(dtIVA_001.ProNasInc5Column), dtIVA_001.ProNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_001.ProNasInc5Column), Value, dtIVA_001.ProNasInc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read path and choice check as TipoSoggInc4, applied to the Inc5 column.
        ''' </summary>
        Public Property TipoSoggInc5() As Short
            Get
                Return GetFieldShort(Me(dtIVA_001.TipoSoggInc5Column), dtIVA_001.TipoSoggInc5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as above. For example, 4 gives "4", which is found, and 5
                ' gives "5", which is not, so only 0 to 4 are accepted.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc5 della tabella IVA_001", Value.ToString))
                    ' Leaving here skips SetField, so the caller gets no exception and the earlier
                    ' value stays in the column.
                    Return
                End If
                ' Only a value from 0 to 4 is written. The getter does not check again when it
                ' reads the value back.
                SetField(Me(dtIVA_001.TipoSoggInc5Column), Value, dtIVA_001.TipoSoggInc5Column.ColumnName)
            End Set
        End Property


    End Class

End Class
