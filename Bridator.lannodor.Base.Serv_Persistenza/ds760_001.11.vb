' Exposes the cells of a 760_001 row as typed properties on a nested row class that extends
' DataRowBase. Each getter indexes the row with a column object taken from dt760_001 and passes
' that cell, with the column's name, to GetFieldString or GetFieldShort. Each setter passes the
' new value and the same name to SetField. Text properties pass any value straight through.
' StpDatCarR, VariazioneCodFis and StatoPost first test the number against a fixed list of codes
' and, on a miss, show a message box instead of writing. The row's own cells are the only state
' the properties share.
Imports System.Xml.Serialization
Imports System.Data.SqlTypes
Imports System.Data.Sql
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_001
    Inherits DataSetBase

    '-----------------------------------------------
    ' CLASSE DataTable
    '-----------------------------------------------

#Region "DataTableRow"

    Partial Public Class _760_001Row
        Inherits DataRowBase

#Region "Proprieta'"
        ''' <summary>
        ''' CapResInc5 and TelefonoInc5 are both handled as text, so this class applies no format
        ''' check of its own to their contents.
        ''' </summary>
        Public Property CapResInc5() As String
            Get
                ' The column name is passed along with the cell value. The same pair, the
                ' column object and bridator ColumnName, is used in every getter and setter, so a
                ' new property should follow the same pattern.
                Return GetFieldString(Me(dt760_001.CapResInc5Column), dt760_001.CapResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' String setters do no checking here: the value goes to SetField as received,
                ' together with the column's name.
                SetField(Me(dt760_001.CapResInc5Column), Value, dt760_001.CapResInc5Column.ColumnName)
            End Set
        End Property
        Public Property TelefonoInc5() As String
            Get
                Return GetFieldString(Me(dt760_001.TelefonoInc5Column), dt760_001.TelefonoInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Every property names its column twice, once to pick the cell and once for the
                ' name argument. A property copied without changing both references would touch
                ' one column while passing another column's name.
                SetField(Me(dt760_001.TelefonoInc5Column), Value, dt760_001.TelefonoInc5Column.ColumnName)
            End Set
        End Property
        Public Property ScaForn_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.ScaForn_IRAPColumn), dt760_001.ScaForn_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ScaForn_IRAPColumn), Value, dt760_001.ScaForn_IRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatIniProc_IRAP is typed as String, so callers receive text and any conversion or
        ''' comparison by value is theirs to do. This class converts nothing.
        ''' </summary>
        Public Property DatIniProc_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.DatIniProc_IRAPColumn), dt760_001.DatIniProc_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No ordering between DatIniProc_IRAP and DatFinProc_IRAP is enforced. Each setter
                ' writes only its own column, independently of the other.
                SetField(Me(dt760_001.DatIniProc_IRAPColumn), Value, dt760_001.DatIniProc_IRAPColumn.ColumnName)
            End Set
        End Property
        Public Property DatFinProc_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.DatFinProc_IRAPColumn), dt760_001.DatFinProc_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatFinProc_IRAPColumn), Value, dt760_001.DatFinProc_IRAPColumn.ColumnName)
            End Set
        End Property
        Public Property NoTerm_IRAP() As String
            Get
                Return GetFieldString(Me(dt760_001.NoTerm_IRAPColumn), dt760_001.NoTerm_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NoTerm_IRAPColumn), Value, dt760_001.NoTerm_IRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Mail properties from here on all use the text getter and setter, so they accept any
        ''' string. No list of allowed values is enforced for them, unlike the coded Short
        ''' properties further down.
        ''' </summary>
        Public Property MailInviataIrap() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataIrapColumn), dt760_001.MailInviataIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataIrapColumn), Value, dt760_001.MailInviataIrapColumn.ColumnName)
            End Set
        End Property
        Public Property MailImpTelIrap() As String
            Get
                Return GetFieldString(Me(dt760_001.MailImpTelIrapColumn), dt760_001.MailImpTelIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailImpTelIrapColumn), Value, dt760_001.MailImpTelIrapColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataRiepSC() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataRiepSCColumn), dt760_001.MailInviataRiepSCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataRiepSCColumn), Value, dt760_001.MailInviataRiepSCColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataRiepENC() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataRiepENCColumn), dt760_001.MailInviataRiepENCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each Mail property is bound to its own column of dt760_001, so setting one never
                ' changes another.
                SetField(Me(dt760_001.MailInviataRiepENCColumn), Value, dt760_001.MailInviataRiepENCColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataRiepCNM() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataRiepCNMColumn), dt760_001.MailInviataRiepCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataRiepCNMColumn), Value, dt760_001.MailInviataRiepCNMColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataVerSC() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataVerSCColumn), dt760_001.MailInviataVerSCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataVerSCColumn), Value, dt760_001.MailInviataVerSCColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataVerENC() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataVerENCColumn), dt760_001.MailInviataVerENCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataVerENCColumn), Value, dt760_001.MailInviataVerENCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Regione is also plain text with no list of allowed values.
        ''' </summary>
        Public Property Regione() As String
            Get
                Return GetFieldString(Me(dt760_001.RegioneColumn), dt760_001.RegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.RegioneColumn), Value, dt760_001.RegioneColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataSaldoIAcc() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataSaldoIAccColumn), dt760_001.MailInviataSaldoIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataSaldoIAccColumn), Value, dt760_001.MailInviataSaldoIAccColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataIIAcc() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataIIAccColumn), dt760_001.MailInviataIIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataIIAccColumn), Value, dt760_001.MailInviataIIAccColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataCirc() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataCircColumn), dt760_001.MailInviataCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataCircColumn), Value, dt760_001.MailInviataCircColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataVers() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataVersColumn), dt760_001.MailInviataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataVersColumn), Value, dt760_001.MailInviataVersColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' MailInvVersamenti and MailInviataVers are separate properties backed by different
        ''' columns. A caller must set the one it means, because neither updates the other.
        ''' </summary>
        Public Property MailInvVersamenti() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInvVersamentiColumn), dt760_001.MailInvVersamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInvVersamentiColumn), Value, dt760_001.MailInvVersamentiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ForzaDati is a String without any value check, unlike the coded Short properties that
        ''' follow.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dt760_001.ForzaDatiColumn), dt760_001.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ForzaDatiColumn), Value, dt760_001.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a coded field limited to the values of bridator combo. Reads go through
        ''' GetFieldShort, and writes are checked against the allowed set before SetField is
        ''' called.
        ''' </summary>
        Public Property StpDatCarR() As Short
            Get
                ' The getter repeats no 0|1 check, so whatever GetFieldShort returns for the cell
                ' is passed on, even a value outside the allowed codes.
                Return GetFieldShort(Me(dt760_001.StpDatCarRColumn), dt760_001.StpDatCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The text of Value is searched for as a substring of the code list. For 1, "1" is
                ' found and the write goes ahead. For 2 or -1, the text is absent and the message
                ' box branch runs.
                If ("0|1".Contains(Value.ToString)) Then
                    ' Value is a Short here, so SetField receives the number itself, not its text
                    ' form.
                    SetField(Me(dt760_001.StpDatCarRColumn), Value, dt760_001.StpDatCarRColumn.ColumnName)
                Else
                    ' A rejected value only shows this message. The column keeps bridator previous
                    ' value and no exception is raised. A caller can only tell the assignment
                    ' was ignored by reading the property back. The message box is modal, so
                    ' the setter blocks until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StpDatCarR della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' CollImmobiliDis sits between coded properties but is a plain String with no list of
        ''' allowed values.
        ''' </summary>
        Public Property CollImmobiliDis() As String
            Get
                Return GetFieldString(Me(dt760_001.CollImmobiliDisColumn), dt760_001.CollImmobiliDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CollImmobiliDisColumn), Value, dt760_001.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VariazioneCodFis follows the same two-code rule as StpDatCarR. Reads pass through
        ''' GetFieldShort unchecked, and writes are limited to 0 or 1.
        ''' </summary>
        Public Property VariazioneCodFis() As Short
            Get
                Return GetFieldShort(Me(dt760_001.VariazioneCodFisColumn), dt760_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The text of a Short never contains "|", so only a whole code can match. For 10
                ' the text is "10", which does not occur in "0|1", so it is rejected even though
                ' each of its digits appears separately.
                If ("0|1".Contains(Value.ToString)) Then
                    SetField(Me(dt760_001.VariazioneCodFisColumn), Value, dt760_001.VariazioneCodFisColumn.ColumnName)
                Else
                    ' The message, in Italian, says the value is not allowed in the combo tied to
                    ' VariazioneCodFis in table 760_001, and it includes the rejected number. The
                    ' stored value stays as it was, and the setter returns normally once the
                    ' dialog is closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' StatoPost allows five codes, 0 through 4, the widest list among the coded properties of
        ''' this row.
        ''' </summary>
        Public Property StatoPost() As Short
            Get
                Return GetFieldShort(Me(dt760_001.StatoPostColumn), dt760_001.StatoPostColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Single digits separated by "|" keep the substring test exact. For example,
                ' 12 gives "12", which does not occur because "1" is always followed by "|". A
                ' new code of 10 or more would need this text changed, and bridator digits must not
                ' form a sequence that is already present.
                If ("0|1|2|3|4".Contains(Value.ToString)) Then
                    ' An accepted code reaches SetField as the Short itself. For 3, "3" is found
                    ' in the list and the write proceeds. For 5, the text "5" is absent, so the
                    ' write is refused.
                    SetField(Me(dt760_001.StatoPostColumn), Value, dt760_001.StatoPostColumn.ColumnName)
                Else
                    ' The column keeps bridator last accepted value. Nothing tells the caller the
                    ' write was refused, so code that assigns StatoPost cannot rely on the new
                    ' value being stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoPost della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' The S_Old properties (S_OldIC, S_OldF, S_OldI, S_OldK, S_OldM) are plain text columns,
        ''' read and written like the other String properties, with no value list.
        ''' </summary>
        Public Property S_OldIC() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldICColumn), dt760_001.S_OldICColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldICColumn), Value, dt760_001.S_OldICColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldF() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldFColumn), dt760_001.S_OldFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldFColumn), Value, dt760_001.S_OldFColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldI() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldIColumn), dt760_001.S_OldIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldIColumn), Value, dt760_001.S_OldIColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldK() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldKColumn), dt760_001.S_OldKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.S_OldKColumn), Value, dt760_001.S_OldKColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldM() As String
            Get
                Return GetFieldString(Me(dt760_001.S_OldMColumn), dt760_001.S_OldMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Like every String setter in this class, this one applies no check of its own
                ' before calling SetField.
                SetField(Me(dt760_001.S_OldMColumn), Value, dt760_001.S_OldMColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region


End Class
