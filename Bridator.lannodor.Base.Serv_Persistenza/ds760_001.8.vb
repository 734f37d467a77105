Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_001
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class _760_001Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    Public Property ComNasInc() As String
        Get
            ' The cell is found through the column object held by dt760_001, and the column name
            ' is passed beside it, so GetFieldString receives both the raw value and the label of
            ' the column it came from.
            Return GetFieldString(Me(Me.dt760_001.ComNasIncColumn), Me.dt760_001.ComNasIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' Any string, including Nothing or an empty one, goes straight to SetField, and what
            ' ends up stored for those cases is decided there rather than here.
            SetField(Me(Me.dt760_001.ComNasIncColumn), value, Me.dt760_001.ComNasIncColumn.ColumnName)
        End Set
    End Property

    Public Property ProNasInc() As String
        Get
            ' ProNasInc follows the same unchecked read path as ComNasInc, against its own column.
            Return GetFieldString(Me(Me.dt760_001.ProNasIncColumn), Me.dt760_001.ProNasIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The setter names only ProNasIncColumn, so setting the birth province leaves
            ' ComNasInc as it was.
            SetField(Me(Me.dt760_001.ProNasIncColumn), value, Me.dt760_001.ProNasIncColumn.ColumnName)
        End Set
    End Property

    Public Property TipoSoggInc() As Short
        Get
            ' The value comes back from GetFieldShort already typed as Short, and the getter does
            ' no range check, so a value that reached the column without this setter is returned
            ' as it is.
            Return GetFieldShort(Me(Me.dt760_001.TipoSoggIncColumn), Me.dt760_001.TipoSoggIncColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' Because value is a Short, bridator text holds only digits and maybe a minus sign, and
            ' every digit in the list sits between "|" separators. This substring test therefore
            ' lets through exactly 0 to 4, while -1 or 12 fail.
            If Not "0|1|2|3|4".Contains(value.ToString) Then
                ' A rejected value only raises a modal message box. No exception is thrown and the
                ' column keeps bridator old value, so a caller can learn of the refusal only by reading
                ' the property back.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc della tabella 760_001", value.ToString))
            Else
                ' This branch is reached only for 0 to 4, and the Short goes to the same SetField
                ' call that the string properties use.
                SetField(Me(Me.dt760_001.TipoSoggIncColumn), value, Me.dt760_001.TipoSoggIncColumn.ColumnName)
            End If
        End Set
    End Property

    Public Property CodComResInc() As String
        Get
            ' This returns the code column alone, and nothing in this row keeps it consistent with
            ' ComResInc or ProResInc.
            Return GetFieldString(Me(Me.dt760_001.CodComResIncColumn), Me.dt760_001.CodComResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The setter passes only this column to SetField, so keeping ComResInc and ProResInc
            ' in line with the code is left to the caller.
            SetField(Me(Me.dt760_001.CodComResIncColumn), value, Me.dt760_001.CodComResIncColumn.ColumnName)
        End Set
    End Property

    Public Property ComResInc() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.ComResIncColumn), Me.dt760_001.ComResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The name column is written independently of the code column set just above.
            SetField(Me(Me.dt760_001.ComResIncColumn), value, Me.dt760_001.ComResIncColumn.ColumnName)
        End Set
    End Property

    Public Property ProResInc() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.ProResIncColumn), Me.dt760_001.ProResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The province is stored as given, with no check against the other residence fields.
            SetField(Me(Me.dt760_001.ProResIncColumn), value, Me.dt760_001.ProResIncColumn.ColumnName)
        End Set
    End Property

    Public Property IndResInc() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.IndResIncColumn), Me.dt760_001.IndResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' IndResInc accepts text of any length or content at this level.
            SetField(Me(Me.dt760_001.IndResIncColumn), value, Me.dt760_001.IndResIncColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' CapResInc is held as a String, so leading zeros in the given text are kept rather than lost
    ''' to a numeric conversion.
    ''' </summary>
    Public Property CapResInc() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CapResIncColumn), Me.dt760_001.CapResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' No length or digit check is made before the value goes to SetField.
            SetField(Me(Me.dt760_001.CapResIncColumn), value, Me.dt760_001.CapResIncColumn.ColumnName)
        End Set
    End Property

    Public Property TelefonoInc() As String
        Get
            ' The number comes back as text, so spaces, signs and separators that were written are
            ' returned unchanged.
            Return GetFieldString(Me(Me.dt760_001.TelefonoIncColumn), Me.dt760_001.TelefonoIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' TelefonoInc is the last first-person field, and the Inc2 group that follows uses its
            ' own columns.
            SetField(Me(Me.dt760_001.TelefonoIncColumn), value, Me.dt760_001.TelefonoIncColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' From here the Inc2 properties repeat the first person's fields for the second appointed
    ''' person. Among them, only SessoInc2 and TipoSoggInc2 check the value before storing it.
    ''' </summary>
    Public Property CodAnaInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CodAnaInc2Column), Me.dt760_001.CodAnaInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' No check is made here, and CodAnaInc2 is written without touching any other column.
            SetField(Me(Me.dt760_001.CodAnaInc2Column), value, Me.dt760_001.CodAnaInc2Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Change dates and times are held as strings and stored as given. Nothing here parses or
    ''' checks their format, so sorting or comparing them depends on how callers write them.
    ''' </summary>
    Public Property DatVarCarInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.DatVarCarInc2Column), Me.dt760_001.DatVarCarInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' A date written here does not update OraVarCarInc2, so the date and the time are set
            ' by separate calls.
            SetField(Me(Me.dt760_001.DatVarCarInc2Column), value, Me.dt760_001.DatVarCarInc2Column.ColumnName)
        End Set
    End Property

    Public Property OraVarCarInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.OraVarCarInc2Column), Me.dt760_001.OraVarCarInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The time text is stored independently of DatVarCarInc2, in the same unchecked way.
            SetField(Me(Me.dt760_001.OraVarCarInc2Column), value, Me.dt760_001.OraVarCarInc2Column.ColumnName)
        End Set
    End Property

    Public Property DatVarAnaInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.DatVarAnaInc2Column), Me.dt760_001.DatVarAnaInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' DatVarAnaInc2 and OraVarAnaInc2 form a second date and time pair, kept apart from
            ' the Car pair above and written independently of it.
            SetField(Me(Me.dt760_001.DatVarAnaInc2Column), value, Me.dt760_001.DatVarAnaInc2Column.ColumnName)
        End Set
    End Property

    Public Property OraVarAnaInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.OraVarAnaInc2Column), Me.dt760_001.OraVarAnaInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' Like the other time columns, this takes any string as given.
            SetField(Me(Me.dt760_001.OraVarAnaInc2Column), value, Me.dt760_001.OraVarAnaInc2Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The tax code goes to the column unchecked, with no length or pattern test at this level.
    ''' </summary>
    Public Property CodFisInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CodFisInc2Column), Me.dt760_001.CodFisInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt760_001.CodFisInc2Column), value, Me.dt760_001.CodFisInc2Column.ColumnName)
        End Set
    End Property

    Public Property CognomeInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CognomeInc2Column), Me.dt760_001.CognomeInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' CognomeInc2 and NomeInc2 sit in separate columns, and nothing here joins or trims
            ' them.
            SetField(Me(Me.dt760_001.CognomeInc2Column), value, Me.dt760_001.CognomeInc2Column.ColumnName)
        End Set
    End Property

    Public Property NomeInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.NomeInc2Column), Me.dt760_001.NomeInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The first name is stored exactly as passed, so surrounding spaces are kept.
            SetField(Me(Me.dt760_001.NomeInc2Column), value, Me.dt760_001.NomeInc2Column.ColumnName)
        End Set
    End Property

    Public Property SessoInc2() As String
        Get
            ' The getter applies no list check, so a value that reached the column without this
            ' setter is returned as it is.
            Return GetFieldString(Me(Me.dt760_001.SessoInc2Column), Me.dt760_001.SessoInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' This is a case-sensitive whole-entry test against the combo list. "M", "F" and a
            ' single space pass, while "m" is refused and leaves the stored value unchanged.
            If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString) Then
                ' The message is shown only for a non-Nothing value outside the list, so
                ' value.ToString always has a string to format here.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc2 della tabella 760_001", value.ToString))
            Else
                ' This branch is reached both for the three listed entries and for Nothing,
                ' because the IsNot Nothing test short-circuits the list check.
                SetField(Me(Me.dt760_001.SessoInc2Column), value, Me.dt760_001.SessoInc2Column.ColumnName)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The birth date is a string as well and is stored without any date validation.
    ''' </summary>
    Public Property DatNasInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.DatNasInc2Column), Me.dt760_001.DatNasInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' An empty string is passed on like any other text.
            SetField(Me(Me.dt760_001.DatNasInc2Column), value, Me.dt760_001.DatNasInc2Column.ColumnName)
        End Set
    End Property

    Public Property CodComNasInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CodComNasInc2Column), Me.dt760_001.CodComNasInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' CodComNasInc2 is written on its own, and ComNasInc2 and ProNasInc2 are not updated
            ' along with it.
            SetField(Me(Me.dt760_001.CodComNasInc2Column), value, Me.dt760_001.CodComNasInc2Column.ColumnName)
        End Set
    End Property

    Public Property ComNasInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.ComNasInc2Column), Me.dt760_001.ComNasInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt760_001.ComNasInc2Column), value, Me.dt760_001.ComNasInc2Column.ColumnName)
        End Set
    End Property

    Public Property ProNasInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.ProNasInc2Column), Me.dt760_001.ProNasInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt760_001.ProNasInc2Column), value, Me.dt760_001.ProNasInc2Column.ColumnName)
        End Set
    End Property

    Public Property TipoSoggInc2() As Short
        Get
            ' TipoSoggInc2Column is a separate column from TipoSoggIncColumn, also read through
            ' GetFieldShort.
            Return GetFieldShort(Me(Me.dt760_001.TipoSoggInc2Column), Me.dt760_001.TipoSoggInc2Column.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' Same rule as TipoSoggInc: only 0 to 4 reach the column, and anything else is
            ' reported and dropped. Keep this list and the message in step with the combo they
            ' refer to.
            If Not "0|1|2|3|4".Contains(value.ToString) Then
                ' Only the column name differs from the TipoSoggInc message. For example, setting
                ' 7 shows "Il valore 7 ..." naming TipoSoggInc2, which tells the user which of the
                ' two fields was refused.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc2 della tabella 760_001", value.ToString))
            Else
                ' For example, setting 4 gives "4", which is found in the list, so the Short is
                ' stored.
                SetField(Me(Me.dt760_001.TipoSoggInc2Column), value, Me.dt760_001.TipoSoggInc2Column.ColumnName)
            End If
        End Set
    End Property

    Public Property CodComResInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CodComResInc2Column), Me.dt760_001.CodComResInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The residence code for the second person is written without touching ComResInc2 or
            ' ProResInc2.
            SetField(Me(Me.dt760_001.CodComResInc2Column), value, Me.dt760_001.CodComResInc2Column.ColumnName)
        End Set
    End Property

    Public Property ComResInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.ComResInc2Column), Me.dt760_001.ComResInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(Me.dt760_001.ComResInc2Column), value, Me.dt760_001.ComResInc2Column.ColumnName)
        End Set
    End Property

    Public Property ProResInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.ProResInc2Column), Me.dt760_001.ProResInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The province is stored unchecked, as for the first person.
            SetField(Me(Me.dt760_001.ProResInc2Column), value, Me.dt760_001.ProResInc2Column.ColumnName)
        End Set
    End Property

    Public Property IndResInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.IndResInc2Column), Me.dt760_001.IndResInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' Any address text passes through to SetField.
            SetField(Me(Me.dt760_001.IndResInc2Column), value, Me.dt760_001.IndResInc2Column.ColumnName)
        End Set
    End Property

    Public Property CapResInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.CapResInc2Column), Me.dt760_001.CapResInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The value is kept as a String, so leading zeros survive, as with CapResInc.
            SetField(Me(Me.dt760_001.CapResInc2Column), value, Me.dt760_001.CapResInc2Column.ColumnName)
        End Set
    End Property

    Public Property TelefonoInc2() As String
        Get
            Return GetFieldString(Me(Me.dt760_001.TelefonoInc2Column), Me.dt760_001.TelefonoInc2Column.ColumnName)
        End Get
        Set(ByVal value As String)
            ' TelefonoInc2 closes the Inc2 group and is stored as given, like TelefonoInc.
            SetField(Me(Me.dt760_001.TelefonoInc2Column), value, Me.dt760_001.TelefonoInc2Column.ColumnName)
        End Set
    End Property

End Class
End Class
