' Adds typed properties for the Inc2 and Inc3 column groups of table 760_001 to a row of this
' dataset. Each getter takes the row's cell for one column of dt760_001 and passes it, with the
' column name, to GetFieldString or GetFieldShort. Each setter passes the new value, the same cell
' and the column name to SetField. The sex and subject-type setters first check the value against
' a fixed list of combo codes. If the value is not in the list, they show a message box and do not
' write. No property reads another column, so they can be set in any order and share no state
' beyond the row itself.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760Prec
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Both accessors take the column object from dt760_001 each time. The getter reads through
        ''' it and the setter writes through it, so both always address the same cell.
        ''' </summary>
        Public Property SessoInc2() As String
            Get
                ' The column name goes to GetFieldString along with the cell value, so the field
                ' helper can tell which column it is reading.
                Return Me.GetFieldString(Me(Me.dt760_001.SessoInc2Column), Me.dt760_001.SessoInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)

                ' The accepted codes are blank, M and F. A rejected value only shows a message
                ' box: the column keeps bridator previous content and no exception reaches the caller.
                ' A Nothing value skips the check and clears the column.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc2 della tabella 760_001", Value.ToString))
                Else
                    ' The value reaches this point only if it is Nothing or exactly one of the
                    ' split items " ", "M" and "F". An empty string is not among them and is
                    ' rejected, while a single space passes.
                    Me.SetField(Me(Me.dt760_001.SessoInc2Column), Value, dt760_001.SessoInc2Column.ColumnName())
                End If
            End Set
        End Property

        ''' <summary>
        ''' Dates are kept as strings. This setter applies no format check of bridator own, so any text
        ''' given is passed on to SetField.
        ''' </summary>
        Public Property DatNasInc2() As String
            Get
                ' Returns whatever text the column holds. No date parsing happens here, so callers
                ' get the stored string as it is.
                Return Me.GetFieldString(Me(Me.dt760_001.DatNasInc2Column), Me.dt760_001.DatNasInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.DatNasInc2Column), Value, dt760_001.DatNasInc2Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' Birth town code, town name and province are stored in separate columns. Setting one of
        ''' them leaves the other two unchanged, so callers must keep them consistent.
        ''' </summary>
        Public Property CodComNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComNasInc2Column), Me.dt760_001.CodComNasInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodComNasInc2Column), Value, dt760_001.CodComNasInc2Column.ColumnName())
            End Set
        End Property

        Public Property ComNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComNasInc2Column), Me.dt760_001.ComNasInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ComNasInc2Column), Value, dt760_001.ComNasInc2Column.ColumnName())
            End Set
        End Property

        Public Property ProNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProNasInc2Column), Me.dt760_001.ProNasInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ProNasInc2Column), Value, dt760_001.ProNasInc2Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' A numeric property, unlike its neighbours. The getter goes through GetFieldShort rather
        ''' than GetFieldString, and the setter takes a Short.
        ''' </summary>
        Public Property TipoSoggInc2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoSoggInc2Column), Me.dt760_001.TipoSoggInc2Column.ColumnName())
            End Get
            Set(ByVal Value As Short)

                ' This calls String.Contains on the whole string, not on a split list, so it tests
                ' for a substring. A Short's text never contains "|", so only the single digits 0
                ' to 4 match. For example, 3 gives "3", which is found. 10 gives "10", which does
                ' not occur, and -1 gives "-1", which fails as well.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' A rejected value leaves the column as it was. The only feedback is this
                    ' message box, which names the value and the column, and no exception reaches
                    ' the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc2 della tabella 760_001", Value.ToString))
                Else
                    ' Value is passed as a Short, so SetField receives the number and not its
                    ' text.
                    Me.SetField(Me(Me.dt760_001.TipoSoggInc2Column), Value, dt760_001.TipoSoggInc2Column.ColumnName())
                End If
            End Set
        End Property

        ''' <summary>
        ''' Residence code, town, province, address, postal code, area prefix and phone each map
        ''' one-to-one to their own column. None of their setters checks format or length.
        ''' </summary>
        Public Property CodComResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComResInc2Column), Me.dt760_001.CodComResInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodComResInc2Column), Value, dt760_001.CodComResInc2Column.ColumnName())
            End Set
        End Property

        Public Property ComResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComResInc2Column), Me.dt760_001.ComResInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ComResInc2Column), Value, dt760_001.ComResInc2Column.ColumnName())
            End Set
        End Property

        Public Property ProResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProResInc2Column), Me.dt760_001.ProResInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ProResInc2Column), Value, dt760_001.ProResInc2Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' The address text is passed to SetField unchanged, including surrounding spaces.
        ''' </summary>
        Public Property IndResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IndResInc2Column), Me.dt760_001.IndResInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.IndResInc2Column), Value, dt760_001.IndResInc2Column.ColumnName())
            End Set
        End Property

        Public Property CapResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CapResInc2Column), Me.dt760_001.CapResInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CapResInc2Column), Value, dt760_001.CapResInc2Column.ColumnName())
            End Set
        End Property

        Public Property PrefInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.PrefInc2Column), Me.dt760_001.PrefInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.PrefInc2Column), Value, dt760_001.PrefInc2Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' The phone number and the prefix in PrefInc2 are separate columns. Nothing here joins or
        ''' checks the two together.
        ''' </summary>
        Public Property TelInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TelInc2Column), Me.dt760_001.TelInc2Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.TelInc2Column), Value, dt760_001.TelInc2Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' This starts the Inc3 group. Each property from here to the end of the class uses its own
        ''' Inc3 column of dt760_001 with the same get and set shape as Inc2.
        ''' </summary>
        Public Property CodAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnaInc3Column), Me.dt760_001.CodAnaInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodAnaInc3Column), Value, dt760_001.CodAnaInc3Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' The change date and change time are separate string columns. Updating one does not
        ''' update the other, so a caller recording a change should set both.
        ''' </summary>
        Public Property DatVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarCarInc3Column), Me.dt760_001.DatVarCarInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.DatVarCarInc3Column), Value, dt760_001.DatVarCarInc3Column.ColumnName())
            End Set
        End Property

        Public Property OraVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarCarInc3Column), Me.dt760_001.OraVarCarInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.OraVarCarInc3Column), Value, dt760_001.OraVarCarInc3Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' The date and time pair here is a separate one from DatVarCarInc3 and OraVarCarInc3, and
        ''' is written independently of it.
        ''' </summary>
        Public Property DatVarAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarAnaInc3Column), Me.dt760_001.DatVarAnaInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.DatVarAnaInc3Column), Value, dt760_001.DatVarAnaInc3Column.ColumnName())
            End Set
        End Property

        Public Property OraVarAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarAnaInc3Column), Me.dt760_001.OraVarAnaInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.OraVarAnaInc3Column), Value, dt760_001.OraVarAnaInc3Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' The tax code text is stored exactly as given. No length, case or checksum check happens
        ''' in this setter.
        ''' </summary>
        Public Property CodFisInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisInc3Column), Me.dt760_001.CodFisInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodFisInc3Column), Value, dt760_001.CodFisInc3Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' Surname and name are independent columns with no trimming or case change applied here.
        ''' </summary>
        Public Property CognomeInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeInc3Column), Me.dt760_001.CognomeInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CognomeInc3Column), Value, dt760_001.CognomeInc3Column.ColumnName())
            End Set
        End Property

        Public Property NomeInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeInc3Column), Me.dt760_001.NomeInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.NomeInc3Column), Value, dt760_001.NomeInc3Column.ColumnName())
            End Set
        End Property

        Public Property SessoInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SessoInc3Column), Me.dt760_001.SessoInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)

                ' Same rule as SessoInc2. Nothing skips the check, and the match is exact and
                ' case-sensitive. For example, "F" is accepted, while "f" and "" show the message
                ' and leave the column unchanged.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc3 della tabella 760_001", Value.ToString))
                Else
                    ' Writes the value as received, including Nothing, which bypassed the list
                    ' check above.
                    Me.SetField(Me(Me.dt760_001.SessoInc3Column), Value, dt760_001.SessoInc3Column.ColumnName())
                End If
            End Set
        End Property

        ''' <summary>
        ''' The birth date is kept as text with no format check in this setter, like DatNasInc2.
        ''' </summary>
        Public Property DatNasInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatNasInc3Column), Me.dt760_001.DatNasInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.DatNasInc3Column), Value, dt760_001.DatNasInc3Column.ColumnName())
            End Set
        End Property

        Public Property CodComNasInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComNasInc3Column), Me.dt760_001.CodComNasInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodComNasInc3Column), Value, dt760_001.CodComNasInc3Column.ColumnName())
            End Set
        End Property

        Public Property ComNasInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComNasInc3Column), Me.dt760_001.ComNasInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ComNasInc3Column), Value, dt760_001.ComNasInc3Column.ColumnName())
            End Set
        End Property

        Public Property ProNasInc3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProNasInc3Column), Me.dt760_001.ProNasInc3Column.ColumnName())
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ProNasInc3Column), Value, dt760_001.ProNasInc3Column.ColumnName())
            End Set
        End Property

        ''' <summary>
        ''' Mirrors TipoSoggInc2 for the Inc3 column, reading through GetFieldShort.
        ''' </summary>
        Public Property TipoSoggInc3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoSoggInc3Column), Me.dt760_001.TipoSoggInc3Column.ColumnName())
            End Get
            Set(ByVal Value As Short)

                ' Same substring test as TipoSoggInc2. Values 0 to 4 pass, and any other Short
                ' such as 5 or 12 is rejected.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' On rejection the column keeps its previous value, and the caller receives no
                    ' error.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc3 della tabella 760_001", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_001.TipoSoggInc3Column), Value, dt760_001.TipoSoggInc3Column.ColumnName())
                End If
            End Set
        End Property
    End Class
End Class
