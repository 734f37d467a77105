' Extends the typed data set with a nested row class whose properties read and write single
' columns of one row of table 760_001. Each getter fetches the row's value through the DataRow
' indexer, using a column object from dt760_001. It passes that value and the column's name to
' GetFieldString or GetFieldShort. Each setter hands SetField the present value, the new value and
' the same column name, so conversion and change handling sit in DataRowBase rather than here. Two
' Short properties check the incoming number against a fixed list before storing it; on a miss
' they show a message box and leave the column as it was.
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase


        ''' <summary>
        ''' Each accessor names its column twice: once as the object that indexes the row and once
        ''' as its ColumnName string. When adding or editing a property, keep the pair pointing at
        ''' the same column, because the helper receives the name separately from the value.
        ''' </summary>
        Public Property ProNasInc5() As String
            Get
                ' Me(column) yields the stored object for this row's default version.
                ' GetFieldString turns it into the returned String, so how an empty or DBNull cell
                ' comes back is decided by that helper, not here.
                Return Me.GetFieldString(Me(dt760_001.ProNasInc5Column), dt760_001.ProNasInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the column's present value as its first argument as well as the
                ' new value and the name; what it does with each is up to DataRowBase.
                Me.SetField(Me(dt760_001.ProNasInc5Column), value, dt760_001.ProNasInc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoSoggInc5 is one of the two properties in this class whose setter restricts what it
        ''' accepts. The getter applies no such check.
        ''' </summary>
        Public Property TipoSoggInc5() As Short
            Get
                ' GetFieldShort receives the raw column object, so its conversion, not this
                ' property, decides what a null cell yields.
                Return Me.GetFieldShort(Me(dt760_001.TipoSoggInc5Column), dt760_001.TipoSoggInc5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test searches for the number's text inside the list string, which works out
                ' to accepting exactly 0 through 4. For 3 the text "3" is found; for 5 or -1 it is
                ' not. For 12 the text "12" is absent because every digit in the list is separated
                ' by a bar.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' MsgBox opens a modal dialog from inside the row class, so the setter blocks
                    ' until the user closes it, whichever code assigned the property.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc5 della tabella 760_001", value.ToString))
                    ' A rejected value is not stored and raises no exception. The field keeps
                    ' bridator previous value, and the caller only learns of the rejection through
                    ' the dialog.
                    Return
                End If
                ' Reached only for values 0 to 4, and the Short is passed to SetField as given.
                Me.SetField(Me(dt760_001.TipoSoggInc5Column), value, dt760_001.TipoSoggInc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComResInc5 through TelefonoInc5 are plain String pass-throughs with no validation. An
        ''' empty or very long string goes straight to SetField, and any limit must come from the
        ''' column or the helper.
        ''' </summary>
        Public Property CodComResInc5() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodComResInc5Column), dt760_001.CodComResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CodComResInc5Column), value, dt760_001.CodComResInc5Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc5() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComResInc5Column), dt760_001.ComResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ComResInc5Column), value, dt760_001.ComResInc5Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc5() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProResInc5Column), dt760_001.ProResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ProResInc5Column), value, dt760_001.ProResInc5Column.ColumnName)
            End Set
        End Property

        Public Property IndResInc5() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.IndResInc5Column), dt760_001.IndResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.IndResInc5Column), value, dt760_001.IndResInc5Column.ColumnName)
            End Set
        End Property

        Public Property CapResInc5() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CapResInc5Column), dt760_001.CapResInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CapResInc5Column), value, dt760_001.CapResInc5Column.ColumnName)
            End Set
        End Property

        Public Property TelefonoInc5() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TelefonoInc5Column), dt760_001.TelefonoInc5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.TelefonoInc5Column), value, dt760_001.TelefonoInc5Column.ColumnName)
            End Set
        End Property

        Public Property ScaForn_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ScaForn_IRAPColumn), dt760_001.ScaForn_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ScaForn_IRAPColumn), value, dt760_001.ScaForn_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ScaForn_IRAP, DatIniProc_IRAP, DatFinProc_IRAP and NoTerm_IRAP are typed String. No
        ''' format, and no ordering between DatIniProc_IRAP and DatFinProc_IRAP, is checked at this
        ''' level.
        ''' </summary>
        Public Property DatIniProc_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatIniProc_IRAPColumn), dt760_001.DatIniProc_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.DatIniProc_IRAPColumn), value, dt760_001.DatIniProc_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property DatFinProc_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatFinProc_IRAPColumn), dt760_001.DatFinProc_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.DatFinProc_IRAPColumn), value, dt760_001.DatFinProc_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property NoTerm_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NoTerm_IRAPColumn), dt760_001.NoTerm_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.NoTerm_IRAPColumn), value, dt760_001.NoTerm_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Mail properties from here to MailInvVersamenti are separate String columns, each
        ''' written on its own. Setting one changes none of the others within this class.
        ''' </summary>
        Public Property MailInviataIrap() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataIrapColumn), dt760_001.MailInviataIrapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataIrapColumn), value, dt760_001.MailInviataIrapColumn.ColumnName)
            End Set
        End Property

        Public Property MailImpTelIrap() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailImpTelIrapColumn), dt760_001.MailImpTelIrapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailImpTelIrapColumn), value, dt760_001.MailImpTelIrapColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiepSC() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataRiepSCColumn), dt760_001.MailInviataRiepSCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataRiepSCColumn), value, dt760_001.MailInviataRiepSCColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiepENC() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataRiepENCColumn), dt760_001.MailInviataRiepENCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataRiepENCColumn), value, dt760_001.MailInviataRiepENCColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiepCNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataRiepCNMColumn), dt760_001.MailInviataRiepCNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataRiepCNMColumn), value, dt760_001.MailInviataRiepCNMColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVerSC() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataVerSCColumn), dt760_001.MailInviataVerSCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataVerSCColumn), value, dt760_001.MailInviataVerSCColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVerENC() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataVerENCColumn), dt760_001.MailInviataVerENCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataVerENCColumn), value, dt760_001.MailInviataVerENCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Regione follows the same unchecked String pattern as the columns around it.
        ''' </summary>
        Public Property Regione() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.RegioneColumn), dt760_001.RegioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.RegioneColumn), value, dt760_001.RegioneColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataSaldoIAcc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataSaldoIAccColumn), dt760_001.MailInviataSaldoIAccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataSaldoIAccColumn), value, dt760_001.MailInviataSaldoIAccColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataIIAcc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataIIAccColumn), dt760_001.MailInviataIIAccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataIIAccColumn), value, dt760_001.MailInviataIIAccColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataCirc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataCircColumn), dt760_001.MailInviataCircColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataCircColumn), value, dt760_001.MailInviataCircColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVers() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataVersColumn), dt760_001.MailInviataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInviataVersColumn), value, dt760_001.MailInviataVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MailInvVersamenti and MailInviataVers are distinct columns despite their similar names,
        ''' and each property binds to its own column object.
        ''' </summary>
        Public Property MailInvVersamenti() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInvVersamentiColumn), dt760_001.MailInvVersamentiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.MailInvVersamentiColumn), value, dt760_001.MailInvVersamentiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ForzaDati is stored as whatever String the caller passes, with no list of allowed
        ''' values, unlike the two Short columns.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ForzaDatiColumn), dt760_001.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.ForzaDatiColumn), value, dt760_001.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort like TipoSoggInc5, and guarded the same way but with a
        ''' two-value list.
        ''' </summary>
        Public Property StpDatCarR() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.StpDatCarRColumn), dt760_001.StpDatCarRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepts only 0 and 1. The text "1" is found in "0|1", while 10 gives "10", which
                ' is absent, so it is rejected.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StpDatCarR della tabella 760_001", value.ToString))
                    ' As with TipoSoggInc5, the rejected value is dropped without an exception, so
                    ' the caller cannot tell from the assignment that nothing was stored.
                    Return
                End If
                ' Only 0 or 1 reach this call, so the column holds one of those two values
                ' whenever the value was set through this property.
                Me.SetField(Me(dt760_001.StpDatCarRColumn), value, dt760_001.StpDatCarRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CollImmobiliDis follows the plain String pattern with no checks.
        ''' </summary>
        Public Property CollImmobiliDis() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CollImmobiliDisColumn), dt760_001.CollImmobiliDisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_001.CollImmobiliDisColumn), value, dt760_001.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
