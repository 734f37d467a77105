' Typed row accessors for table 760_001, with one property per column, each reading and writing
' through the DataRowBase helpers GetFieldString, GetFieldShort and SetField. Every getter passes
' the base helper the row's current cell value, fetched through the DataRow indexer with the
' column object from dt760_001, together with that column's name, so any conversion or null
' handling happens in the base class and not here. Every setter passes SetField the current cell
' value, the new value and the column name. Columns ending in Inc4 and Inc5 repeat the same
' layout. The three combo-backed columns, TipoSoggInc4, TipoSoggInc5 and SessoInc5, check the
' incoming value against a fixed list before writing, and on a mismatch show a message box and
' skip the write.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_001
Inherits DataSetBase
    Public Partial Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each access looks up the column object through dt760_001 every time, so these properties
        ''' work only while that member is available on the row. The same column object gives both
        ''' the cell value and the name handed to the base helper, which keeps the two from drifting
        ''' apart.
        ''' </summary>
        Public Property DatNasInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.DatNasInc4Column), Me.dt760_001.DatNasInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the old cell value first, then the new one, then the column
                ' name. Plain string columns like this one do no checking in the setter, so any
                ' value, including Nothing or an empty string, goes straight to the base helper.
                SetField(Me(Me.dt760_001.DatNasInc4Column), value, Me.dt760_001.DatNasInc4Column.ColumnName)
            End Set
        End Property
        Public Property CodComNasInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodComNasInc4Column), Me.dt760_001.CodComNasInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CodComNasInc4Column), value, Me.dt760_001.CodComNasInc4Column.ColumnName)
            End Set
        End Property
        Public Property ComNasInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ComNasInc4Column), Me.dt760_001.ComNasInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ComNasInc4Column), value, Me.dt760_001.ComNasInc4Column.ColumnName)
            End Set
        End Property
        Public Property ProNasInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ProNasInc4Column), Me.dt760_001.ProNasInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ProNasInc4Column), value, Me.dt760_001.ProNasInc4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This column is typed as Short rather than String, so it is read with GetFieldShort. Bridator
        ''' setter also validates the value before writing.
        ''' </summary>
        Public Property TipoSoggInc4() As Short
            Get
                ' Reading through GetFieldShort rather than GetFieldString keeps the getter's type
                ' the same as the Short the setter accepts.
                Return GetFieldShort(Me(Me.dt760_001.TipoSoggInc4Column), Me.dt760_001.TipoSoggInc4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search in the pipe-separated text, not a list lookup,
                ' yet it still admits only 0 to 4. Value 3 gives "3", which appears in the text.
                ' Value 12 gives "12", which does not appear, because every digit in the text is
                ' followed or preceded by a pipe. Value -1 gives "-1", which is also absent. A
                ' Short's text never contains a pipe, so no value can match across two entries.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' A rejected value only shows a message box and leaves the property without
                    ' writing. No exception reaches the caller and the column keeps bridator previous
                    ' value, so a caller can only detect the rejection by reading the property
                    ' back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc4 della tabella 760_001", value.ToString))
                    Exit Property
                End If
                ' This line is reached only for 0 through 4, and the Short is passed to SetField
                ' unchanged.
                SetField(Me(Me.dt760_001.TipoSoggInc4Column), value, Me.dt760_001.TipoSoggInc4Column.ColumnName)
            End Set
        End Property
        Public Property CodComResInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodComResInc4Column), Me.dt760_001.CodComResInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CodComResInc4Column), value, Me.dt760_001.CodComResInc4Column.ColumnName)
            End Set
        End Property
        Public Property ComResInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ComResInc4Column), Me.dt760_001.ComResInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ComResInc4Column), value, Me.dt760_001.ComResInc4Column.ColumnName)
            End Set
        End Property
        Public Property ProResInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ProResInc4Column), Me.dt760_001.ProResInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ProResInc4Column), value, Me.dt760_001.ProResInc4Column.ColumnName)
            End Set
        End Property
        Public Property IndResInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.IndResInc4Column), Me.dt760_001.IndResInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.IndResInc4Column), value, Me.dt760_001.IndResInc4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is kept as a String rather than a number, and nothing here checks its length
        ''' or whether it holds only digits.
        ''' </summary>
        Public Property CapResInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CapResInc4Column), Me.dt760_001.CapResInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CapResInc4Column), value, Me.dt760_001.CapResInc4Column.ColumnName)
            End Set
        End Property
        Public Property TelefonoInc4() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.TelefonoInc4Column), Me.dt760_001.TelefonoInc4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.TelefonoInc4Column), value, Me.dt760_001.TelefonoInc4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Inc5 properties below follow the same getter and setter pattern as the Inc4 ones
        ''' above. They repeat the 0 to 4 check on TipoSogg and add a list check on Sesso.
        ''' </summary>
        Public Property CodAnaInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodAnaInc5Column), Me.dt760_001.CodAnaInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CodAnaInc5Column), value, Me.dt760_001.CodAnaInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The change date and time are stored as separate strings, here and in DatVarAnaInc5 and
        ''' OraVarAnaInc5. Nothing in these setters ties each date to bridator time or checks either
        ''' value, so a caller updating one should set the other too.
        ''' </summary>
        Public Property DatVarCarInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.DatVarCarInc5Column), Me.dt760_001.DatVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.DatVarCarInc5Column), value, Me.dt760_001.DatVarCarInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the time half of the DatVarCarInc5 pair. As with the date, any string is
        ''' accepted, so nothing stops a time in one format from sitting next to a date in another.
        ''' </summary>
        Public Property OraVarCarInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.OraVarCarInc5Column), Me.dt760_001.OraVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.OraVarCarInc5Column), value, Me.dt760_001.OraVarCarInc5Column.ColumnName)
            End Set
        End Property
        Public Property DatVarAnaInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.DatVarAnaInc5Column), Me.dt760_001.DatVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.DatVarAnaInc5Column), value, Me.dt760_001.DatVarAnaInc5Column.ColumnName)
            End Set
        End Property
        Public Property OraVarAnaInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.OraVarAnaInc5Column), Me.dt760_001.OraVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.OraVarAnaInc5Column), value, Me.dt760_001.OraVarAnaInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No format or length check is applied here, so any string, including an empty one,
        ''' reaches SetField unchanged.
        ''' </summary>
        Public Property CodFisInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodFisInc5Column), Me.dt760_001.CodFisInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CodFisInc5Column), value, Me.dt760_001.CodFisInc5Column.ColumnName)
            End Set
        End Property
        Public Property CognomeInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CognomeInc5Column), Me.dt760_001.CognomeInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CognomeInc5Column), value, Me.dt760_001.CognomeInc5Column.ColumnName)
            End Set
        End Property
        Public Property NomeInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.NomeInc5Column), Me.dt760_001.NomeInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.NomeInc5Column), value, Me.dt760_001.NomeInc5Column.ColumnName)
            End Set
        End Property
        Public Property SessoInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.SessoInc5Column), Me.dt760_001.SessoInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' This works like the TipoSoggInc4 check but with a whole-entry text list: the space, M and F
                ' entries mirror the combo choices. The message names the column and table, so it
                ' must be edited along with the list if the combo changes.
                If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString) Then
                    ' "M" and "F" pass, and so does a single space. "m", an empty string and "MF"
                    ' are rejected, because Contains on the split array compares whole entries
                    ' with ordinal, case-sensitive equality, unlike the substring test used for
                    ' TipoSogg.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc5 della tabella 760_001", value.ToString))
                    Exit Property
                End If
                ' This line is reached for M, F and a single space, and also for Nothing. The
                ' short-circuiting AndAlso skips the list check when the value is null, so a null
                ' value is written without a message.
                SetField(Me(Me.dt760_001.SessoInc5Column), value, Me.dt760_001.SessoInc5Column.ColumnName)
            End Set
        End Property
        Public Property DatNasInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.DatNasInc5Column), Me.dt760_001.DatNasInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.DatNasInc5Column), value, Me.dt760_001.DatNasInc5Column.ColumnName)
            End Set
        End Property
        Public Property CodComNasInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodComNasInc5Column), Me.dt760_001.CodComNasInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CodComNasInc5Column), value, Me.dt760_001.CodComNasInc5Column.ColumnName)
            End Set
        End Property
        Public Property ComNasInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ComNasInc5Column), Me.dt760_001.ComNasInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ComNasInc5Column), value, Me.dt760_001.ComNasInc5Column.ColumnName)
            End Set
        End Property
        Public Property ProNasInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ProNasInc5Column), Me.dt760_001.ProNasInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ProNasInc5Column), value, Me.dt760_001.ProNasInc5Column.ColumnName)
            End Set
        End Property
        Public Property TipoSoggInc5() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_001.TipoSoggInc5Column), Me.dt760_001.TipoSoggInc5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is the same 0 to 4 rule as TipoSoggInc4. For example, 4 is written, while 5
                ' shows the message and leaves the column as it was.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' The message names TipoSoggInc5 in its text. Copying this block for another
                    ' column therefore means editing the text as well as the column members, or
                    ' the message will name the wrong column.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc5 della tabella 760_001", value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dt760_001.TipoSoggInc5Column), value, Me.dt760_001.TipoSoggInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The residence fields from here to IndResInc5 have no value check, unlike the
        ''' combo-backed columns, so the caller decides whether the code and the place name agree.
        ''' </summary>
        Public Property CodComResInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodComResInc5Column), Me.dt760_001.CodComResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.CodComResInc5Column), value, Me.dt760_001.CodComResInc5Column.ColumnName)
            End Set
        End Property
        Public Property ComResInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ComResInc5Column), Me.dt760_001.ComResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ComResInc5Column), value, Me.dt760_001.ComResInc5Column.ColumnName)
            End Set
        End Property
        Public Property ProResInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ProResInc5Column), Me.dt760_001.ProResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.ProResInc5Column), value, Me.dt760_001.ProResInc5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last accessor in the row class. Like the other Inc5 residence fields, the
        ''' string goes to SetField exactly as given, with no trimming or checking.
        ''' </summary>
        Public Property IndResInc5() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.IndResInc5Column), Me.dt760_001.IndResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_001.IndResInc5Column), value, Me.dt760_001.IndResInc5Column.ColumnName)
            End Set
        End Property

    End Class

End Class
