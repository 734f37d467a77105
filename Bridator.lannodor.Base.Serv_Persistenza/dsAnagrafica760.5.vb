Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760

    Inherits DataSetBase
    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Plain pass-through accessors like this one apply no check. Only the sex and subject-type
        ''' setters validate their input.
        ''' </summary>
        Public Property OraVarAnaInc4() As String

            Get
                ' Continues the typed row accessors for table 760_001, covering the Inc4 and Inc5
                ' groups, with the DataRow cell as the only store. Each getter passes the cell
                ' value and the column name to GetFieldString or GetFieldShort. Each setter passes
                ' the current value, the new value and the column name to SetField. These calls go
                ' through MyBase, so the base class versions always run even if the row class
                ' overrides those methods. Only SessoInc4, TipoSoggInc4 and SessoInc5 check the
                ' new value. When the check fails they show a message instead of writing, and
                ' every other setter writes what it is given.
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarAnaInc4Column), dt760_001.OraVarAnaInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column name is taken from dt760_001 without Me. This reaches the same member
                ' as Me.dt760_001, so it names the same column the indexer uses.
                MyBase.SetField(Me(Me.dt760_001.OraVarAnaInc4Column), Value, dt760_001.OraVarAnaInc4Column.ColumnName)
            End Set

        End Property

        Public Property CodFisInc4() As String

            Get
                ' No format or length test is applied to CodFisInc4 here. Any string, Nothing
                ' included, reaches SetField unchanged.
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodFisInc4Column), dt760_001.CodFisInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodFisInc4Column), Value, dt760_001.CodFisInc4Column.ColumnName)
            End Set

        End Property

        Public Property CognomeInc4() As String

            Get
                ' CognomeInc4 and NomeInc4 are separate columns set one at a time, and neither
                ' setter trims or checks the other.
                Return MyBase.GetFieldString(Me(Me.dt760_001.CognomeInc4Column), dt760_001.CognomeInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CognomeInc4Column), Value, dt760_001.CognomeInc4Column.ColumnName)
            End Set

        End Property

        Public Property NomeInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.NomeInc4Column), dt760_001.NomeInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.NomeInc4Column), Value, dt760_001.NomeInc4Column.ColumnName)
            End Set

        End Property

        Public Property SessoInc4() As String

            Get
                ' Reads apply no allowed-list test. A code placed in the cell without this setter,
                ' for example when the table is filled, is returned as stored even if it is not
                ' blank, M or F.
                Return MyBase.GetFieldString(Me(Me.dt760_001.SessoInc4Column), dt760_001.SessoInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The allowed codes are held as one pipe-joined string, split into single codes
                ' and matched whole. Only " ", "M" and "F" pass; a Nothing value skips the check
                ' and clears the column.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    ' A rejected value only raises a message box. The field keeps bridator old value
                    ' and no exception reaches the caller, so code that sets this property cannot
                    ' tell that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc4 della tabella 760_001", Value.ToString))
                Else
                    ' Worked cases: "M", "F", " " and Nothing reach this line. An empty string,
                    ' "f" and "Male" do not, because the split list holds exactly a single space,
                    ' "M" and "F", and the match is case-sensitive.
                    MyBase.SetField(Me(Me.dt760_001.SessoInc4Column), Value, dt760_001.SessoInc4Column.ColumnName)
                End If
            End Set

        End Property

        ''' <summary>
        ''' The birth date is kept as text, and this setter does no parsing or format check, so any
        ''' string is stored as given.
        ''' </summary>
        Public Property DatNasInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatNasInc4Column), dt760_001.DatNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatNasInc4Column), Value, dt760_001.DatNasInc4Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' CodComNasInc4, ComNasInc4 and ProNasInc4 are three columns written by three setters.
        ''' Nothing makes the place code, the place name and ProNasInc4 agree.
        ''' </summary>
        Public Property CodComNasInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComNasInc4Column), dt760_001.CodComNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComNasInc4Column), Value, dt760_001.CodComNasInc4Column.ColumnName)
            End Set

        End Property

        Public Property ComNasInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComNasInc4Column), dt760_001.ComNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ComNasInc4Column), Value, dt760_001.ComNasInc4Column.ColumnName)
            End Set

        End Property

        Public Property ProNasInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ProNasInc4Column), dt760_001.ProNasInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ProNasInc4Column), Value, dt760_001.ProNasInc4Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Unlike the other fields, this one is a Short, read through GetFieldShort.
        ''' </summary>
        Public Property TipoSoggInc4() As Short

            Get
                ' The setter's list test does not run on reads. A TipoSoggInc4 value outside 0 to
                ' 4 that was stored by other means is returned by GetFieldShort unchanged.
                Return MyBase.GetFieldShort(Me(Me.dt760_001.TipoSoggInc4Column), dt760_001.TipoSoggInc4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is turned into bridator decimal text before the test, so the single digits
                ' 0 to 4 pass. 10 gives "10", which does not occur in "0|1|2|3|4", and -1 gives
                ' "-1", which does not occur either, so both are rejected.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' As with SessoInc4, a rejection shows a message and leaves the stored value
                    ' unchanged, with no error raised to the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc4 della tabella 760_001", Value.ToString))
                Else
                    ' Only 0, 1, 2, 3 and 4 arrive here. The list text is searched as a substring,
                    ' so a two-digit code added to it would also admit its digits: adding 56 would
                    ' let 5 and 6 through as well.
                    MyBase.SetField(Me(Me.dt760_001.TipoSoggInc4Column), Value, dt760_001.TipoSoggInc4Column.ColumnName)
                End If
            End Set

        End Property

        ''' <summary>
        ''' The residence fields CodComResInc4, ComResInc4, ProResInc4, IndResInc4 and CapResInc4
        ''' are written one by one with no cross-check. Updating only some of them leaves the rest
        ''' holding their earlier values.
        ''' </summary>
        Public Property CodComResInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComResInc4Column), dt760_001.CodComResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComResInc4Column), Value, dt760_001.CodComResInc4Column.ColumnName)
            End Set

        End Property

        Public Property ComResInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComResInc4Column), dt760_001.ComResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ComResInc4Column), Value, dt760_001.ComResInc4Column.ColumnName)
            End Set

        End Property

        Public Property ProResInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ProResInc4Column), dt760_001.ProResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ProResInc4Column), Value, dt760_001.ProResInc4Column.ColumnName)
            End Set

        End Property

        Public Property IndResInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.IndResInc4Column), dt760_001.IndResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.IndResInc4Column), Value, dt760_001.IndResInc4Column.ColumnName)
            End Set

        End Property

        Public Property CapResInc4() As String

            Get
                ' CapResInc4 is read as a String, so no numeric conversion happens here. Leading
                ' characters such as zeros are passed through as the cell holds them.
                Return MyBase.GetFieldString(Me(Me.dt760_001.CapResInc4Column), dt760_001.CapResInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CapResInc4Column), Value, dt760_001.CapResInc4Column.ColumnName)
            End Set

        End Property

        Public Property TelefonoInc4() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.TelefonoInc4Column), dt760_001.TelefonoInc4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.TelefonoInc4Column), Value, dt760_001.TelefonoInc4Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' From here the Inc5 fields repeat the Inc4 layout, preceded by the registry code and the
        ''' change date and time fields.
        ''' </summary>
        Public Property CodAnaInc5() As String

            Get
                ' Setting CodAnaInc5 does not touch the other Inc5 columns or the Inc4 ones. The
                ' two groups share no state beyond sitting in the same row.
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodAnaInc5Column), dt760_001.CodAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodAnaInc5Column), Value, dt760_001.CodAnaInc5Column.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' Date and time of a change are held in separate text columns and are set independently.
        ''' Nothing here keeps the two paired or checks their format.
        ''' </summary>
        Public Property DatVarCarInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarCarInc5Column), dt760_001.DatVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarCarInc5Column), Value, dt760_001.DatVarCarInc5Column.ColumnName)

            End Set

        End Property

        Public Property OraVarCarInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarCarInc5Column), dt760_001.OraVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarCarInc5Column), Value, dt760_001.OraVarCarInc5Column.ColumnName)

            End Set

        End Property

        ''' <summary>
        ''' DatVarAnaInc5 and OraVarAnaInc5 make a second date and time pair for Inc5. They are
        ''' stored apart from the DatVarCarInc5 pair and written independently of it.
        ''' </summary>
        Public Property DatVarAnaInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarAnaInc5Column), dt760_001.DatVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarAnaInc5Column), Value, dt760_001.DatVarAnaInc5Column.ColumnName)

            End Set

        End Property

        Public Property OraVarAnaInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarAnaInc5Column), dt760_001.OraVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarAnaInc5Column), Value, dt760_001.OraVarAnaInc5Column.ColumnName)

            End Set

        End Property

        Public Property CodFisInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodFisInc5Column), dt760_001.CodFisInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with CodFisInc4, no format or length test is applied, and any string, Nothing
                ' included, is passed to SetField.
                MyBase.SetField(Me(Me.dt760_001.CodFisInc5Column), Value, dt760_001.CodFisInc5Column.ColumnName)
            End Set

        End Property

        Public Property CognomeInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CognomeInc5Column), dt760_001.CognomeInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CognomeInc5Column), Value, dt760_001.CognomeInc5Column.ColumnName)
            End Set

        End Property

        Public Property NomeInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.NomeInc5Column), dt760_001.NomeInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.NomeInc5Column), Value, dt760_001.NomeInc5Column.ColumnName)
            End Set

        End Property

        Public Property SessoInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.SessoInc5Column), dt760_001.SessoInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the same check as SessoInc4. Editing one list without the
                ' other makes the two sets accept different codes.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    ' A rejected value leaves SessoInc5 unchanged and only shows this message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc5 della tabella 760_001", Value.ToString))
                Else
                    ' Only Nothing, " ", "M" and "F" reach this line. Text such as "m" or "Male"
                    ' takes the message branch and leaves SessoInc5 as it was.
                    MyBase.SetField(Me(Me.dt760_001.SessoInc5Column), Value, dt760_001.SessoInc5Column.ColumnName)
                End If
            End Set

        End Property

        Public Property DatNasInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatNasInc5Column), dt760_001.DatNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with DatNasInc4, the Inc5 birth date is text that is neither parsed nor
                ' format-checked before SetField.
                MyBase.SetField(Me(Me.dt760_001.DatNasInc5Column), Value, dt760_001.DatNasInc5Column.ColumnName)
            End Set

        End Property

        Public Property CodComNasInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComNasInc5Column), dt760_001.CodComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComNasInc5Column), Value, dt760_001.CodComNasInc5Column.ColumnName)
            End Set

        End Property

        Public Property ComNasInc5() As String

            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComNasInc5Column), dt760_001.ComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As in the Inc4 group, ComNasInc5 is not checked against CodComNasInc5, and the
                ' value goes to SetField as given.
                MyBase.SetField(Me(Me.dt760_001.ComNasInc5Column), Value, dt760_001.ComNasInc5Column.ColumnName)
            End Set

        End Property


    End Class
End Class
