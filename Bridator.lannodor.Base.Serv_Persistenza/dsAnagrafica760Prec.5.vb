Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760Prec
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each property goes through the row's GetFieldString/SetField helpers, handing over the
        ''' current cell together with the column name. Dates and times are held as plain strings,
        ''' so nothing here parses or checks their format.
        ''' </summary>
        Public Property DatVarCarInc() As String
            Get
                ' The date and the time of this change sit in separate columns, DatVarCarInc here
                ' and OraVarCarInc below. Reading or writing one never touches the other, so a
                ' caller that updates the date alone leaves the time as it was.
                Return Me.GetFieldString(Me(dt760_001.DatVarCarIncColumn), dt760_001.DatVarCarIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No comparison with the current value happens here, so SetField is called even
                ' when the new text equals the stored one. Any equality or change tracking is left
                ' to SetField.
                Me.SetField(Me(dt760_001.DatVarCarIncColumn), value, dt760_001.DatVarCarIncColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarCarIncColumn), dt760_001.OraVarCarIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.OraVarCarIncColumn), value, dt760_001.OraVarCarIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarAnaInc and OraVarAnaInc form a second date and time pair with the same split.
        ''' Nothing here links this pair to the DatVarCarInc pair or checks one against the other.
        ''' </summary>
        Public Property DatVarAnaInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarAnaIncColumn), dt760_001.DatVarAnaIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.DatVarAnaIncColumn), value, dt760_001.DatVarAnaIncColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarAnaIncColumn), dt760_001.OraVarAnaIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.OraVarAnaIncColumn), value, dt760_001.OraVarAnaIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value is stored as given. This setter runs no length or case test, and nothing
        ''' compares CodFisInc with the name, birth date or birth place properties of the same
        ''' appointee.
        ''' </summary>
        Public Property CodFisInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisIncColumn), dt760_001.CodFisIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CodFisIncColumn), value, dt760_001.CodFisIncColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeIncColumn), dt760_001.CognomeIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CognomeIncColumn), value, dt760_001.CognomeIncColumn.ColumnName)
            End Set
        End Property

        Public Property NomeInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeIncColumn), dt760_001.NomeIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.NomeIncColumn), value, dt760_001.NomeIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this property and TipoSoggInc check the value on write. Every other setter passes
        ''' any string straight to SetField.
        ''' </summary>
        Public Property SessoInc() As String
            Get
                ' The getter returns whatever the column holds. The " |M|F" check applies only on
                ' write, so a value that is already in the row is returned without being checked.
                Return Me.GetFieldString(Me(dt760_001.SessoIncColumn), dt760_001.SessoIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Membership is a whole-entry test against " |M|F", so "M", "F" and a single space
                ' are accepted. A rejected value only raises a message box. The field keeps bridator
                ' previous value and no exception is thrown, so code that sets this property
                ' cannot tell that the write was dropped.
                If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString) Then
                    ' This is reached only for a non-Nothing value that is not one of the three
                    ' split entries. "m" fails because the array Contains compares
                    ' case-sensitively. "" fails because the split yields only " ", "M" and "F".
                    ' "M|F" fails even though the raw string contains it, because the split turns
                    ' the test into a whole-entry match.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc della tabella 760_001", value.ToString))
                Else
                    ' Nothing also lands here. AndAlso short-circuits, so ToString is never called
                    ' on Nothing and Nothing is handed to SetField unchecked.
                    Me.SetField(Me(dt760_001.SessoIncColumn), value, dt760_001.SessoIncColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatNasInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatNasIncColumn), dt760_001.DatNasIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.DatNasIncColumn), value, dt760_001.DatNasIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The birth place is held in three independent columns: CodComNasInc, ComNasInc and
        ''' ProNasInc. Setting one does not fill or check the other two, so they can disagree.
        ''' </summary>
        Public Property CodComNasInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodComNasIncColumn), dt760_001.CodComNasIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CodComNasIncColumn), value, dt760_001.CodComNasIncColumn.ColumnName)
            End Set
        End Property

        Public Property ComNasInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComNasIncColumn), dt760_001.ComNasIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ComNasIncColumn), value, dt760_001.ComNasIncColumn.ColumnName)
            End Set
        End Property

        Public Property ProNasInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProNasIncColumn), dt760_001.ProNasIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ProNasIncColumn), value, dt760_001.ProNasIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only Short property in the row and is read through GetFieldShort. Bridator
        ''' allowed codes are enforced in the setter below.
        ''' </summary>
        Public Property TipoSoggInc() As Short
            Get
                ' As with SessoInc, the allowed codes are enforced only on write. A value outside
                ' 0 to 4 that is already in the column is returned by this getter unchanged.
                Return Me.GetFieldShort(Me(dt760_001.TipoSoggIncColumn), dt760_001.TipoSoggIncColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The number is converted to text and looked up in "0|1|2|3|4". Only 0 through 4
                ' can pass: 5 gives "5", -1 gives "-1" and 10 gives "10", and none of these occur
                ' in that string. A rejected value behaves as for SessoInc: a message box is
                ' shown, nothing is written and no exception is thrown.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' The check ends in MsgBox instead of an exception. Any code that assigns this
                    ' property, batch code included, therefore waits on a modal dialog before the
                    ' assignment returns, and it still cannot detect the rejection except by
                    ' reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc della tabella 760_001", value.ToString))
                Else
                    ' The raw substring test works as an exact match here for two reasons. Each
                    ' digit in the list is flanked by "|", and the text of a Short never contains
                    ' "|". So "12" or "-3" cannot be found, even though "1", "2" and "3" are
                    ' present individually.
                    Me.SetField(Me(dt760_001.TipoSoggIncColumn), value, dt760_001.TipoSoggIncColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The residence fields CodComResInc, ComResInc, ProResInc, IndResInc and CapResInc follow
        ''' the same five-field pattern as the Leg and Fis properties of this row. Each column is
        ''' written on its own, so changing CodComResInc does not update the other four.
        ''' </summary>
        Public Property CodComResInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodComResIncColumn), dt760_001.CodComResIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CodComResIncColumn), value, dt760_001.CodComResIncColumn.ColumnName)
            End Set
        End Property

        Public Property ComResInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComResIncColumn), dt760_001.ComResIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ComResIncColumn), value, dt760_001.ComResIncColumn.ColumnName)
            End Set
        End Property

        Public Property ProResInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProResIncColumn), dt760_001.ProResIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ProResIncColumn), value, dt760_001.ProResIncColumn.ColumnName)
            End Set
        End Property

        Public Property IndResInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.IndResIncColumn), dt760_001.IndResIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.IndResIncColumn), value, dt760_001.IndResIncColumn.ColumnName)
            End Set
        End Property

        Public Property CapResInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CapResIncColumn), dt760_001.CapResIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CapResIncColumn), value, dt760_001.CapResIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PrefInc and TelInc are separate columns. No property here joins them or checks their
        ''' content, so either can be set without the other.
        ''' </summary>
        Public Property PrefInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.PrefIncColumn), dt760_001.PrefIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.PrefIncColumn), value, dt760_001.PrefIncColumn.ColumnName)
            End Set
        End Property

        Public Property TelInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TelIncColumn), dt760_001.TelIncColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.TelIncColumn), value, dt760_001.TelIncColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the properties cover the second appointee and use the first set's names with a
        ''' 2 suffix. CodAnaInc2 has no first-appointee counterpart in this row. This block has no
        ''' sex or subject-type property, so no value check applies to it.
        ''' </summary>
        Public Property CodAnaInc2() As String
            Get
                ' CodAnaInc2 is written like any other string. This setter does not compare it
                ' with CodAnaR or any other key column before storing it.
                Return Me.GetFieldString(Me(dt760_001.CodAnaInc2Column), dt760_001.CodAnaInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CodAnaInc2Column), value, dt760_001.CodAnaInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The second appointee's change dates and times repeat the first appointee's layout: four
        ''' independent string columns. None of them is linked to DatVarCarInc or the other
        ''' first-appointee columns.
        ''' </summary>
        Public Property DatVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarCarInc2Column), dt760_001.DatVarCarInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.DatVarCarInc2Column), value, dt760_001.DatVarCarInc2Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarCarInc2Column), dt760_001.OraVarCarInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.OraVarCarInc2Column), value, dt760_001.OraVarCarInc2Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarAnaInc2Column), dt760_001.DatVarAnaInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.DatVarAnaInc2Column), value, dt760_001.DatVarAnaInc2Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarAnaInc2Column), dt760_001.OraVarAnaInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.OraVarAnaInc2Column), value, dt760_001.OraVarAnaInc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisInc2 is stored independently of CodFisInc. Nothing here prevents both appointees
        ''' from carrying the same value.
        ''' </summary>
        Public Property CodFisInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisInc2Column), dt760_001.CodFisInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CodFisInc2Column), value, dt760_001.CodFisInc2Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeInc2Column), dt760_001.CognomeInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CognomeInc2Column), value, dt760_001.CognomeInc2Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeInc2Column), dt760_001.NomeInc2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Among these properties, the 2 set stops at the name. Unlike the first appointee,
                ' it has no birth, residence or phone properties here.
                Me.SetField(Me(dt760_001.NomeInc2Column), value, dt760_001.NomeInc2Column.ColumnName)
            End Set
        End Property


    End Class

End Class
