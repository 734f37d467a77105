' Gives a row type of a partial dataset class typed properties for the columns of one table, with
' each value read from and written to the row itself. Each getter passes the row's current value
' for a column, and that column's name, to GetFieldString or GetFieldShort from the base class.
' Each setter passes the cell, the new value and the column name to SetField. The two sex
' properties and the CodCarR property first test the value against a fixed list. A value not on
' the list raises a message box and leaves the column unchanged. The properties keep no state
' apart from the row, so they can be read or set in any order.
Option Strict On
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_001
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase


#Region " 763 Aggiunte per FATTEC"
#End Region

#Region " Accesso ai campi senza tabella "


        ''' <summary>
        ''' Each property works with one column, whose object and name both come from dt760_001.
        ''' Pointing a property at another column there changes both the cell looked up and the name
        ''' passed to the helper, so the two always stay paired.
        ''' </summary>
        Public Property CognomeR() As String
            Get
                ' The getter does no conversion of its own: GetFieldString receives the raw cell
                ' value and the column name and produces the string returned. Whatever it does
                ' with a database null is what callers get.
                Return GetFieldString(Me(dt760_001.CognomeRColumn), dt760_001.CognomeRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes nothing directly. SetField receives the cell's current value,
                ' the new value and the column name, and it carries out the write.
                SetField(Me(dt760_001.CognomeRColumn), Value, dt760_001.CognomeRColumn.ColumnName)
            End Set
        End Property
        Public Property NomeR() As String
            Get
                Return GetFieldString(Me(dt760_001.NomeRColumn), dt760_001.NomeRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NomeRColumn), Value, dt760_001.NomeRColumn.ColumnName)
            End Set
        End Property
        Public Property SessoR() As String
            Get
                Return GetFieldString(Me(dt760_001.SessoRColumn), dt760_001.SessoRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Only the values in the list " |M|F" are meant to be stored: a blank, "M" or "F".
                ' The check matches whole entries of that text, and a Nothing value skips the
                ' check and clears the column.
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    ' The test compares whole strings exactly and with case, so "M" is accepted
                    ' while "m" or "M " is rejected. The message box is modal and shows the
                    ' rejected value and the column name, so the setter does not return until the
                    ' user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoR della tabella 760_001", Value.ToString))
                    ' Leaving here skips SetField, so the row keeps its previous value. The caller
                    ' gets no exception and no return value that would reveal the rejection.
                    Exit Property
                End If
                ' Reached by each accepted value; for example "F" passes the test and goes to
                ' SetField exactly as given.
                SetField(Me(dt760_001.SessoRColumn), Value, dt760_001.SessoRColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Dates are kept as plain strings, and this class checks no format, so any text passed in,
        ''' well formed or not, reaches SetField.
        ''' </summary>
        Public Property DatNasR() As String
            Get
                Return GetFieldString(Me(dt760_001.DatNasRColumn), dt760_001.DatNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatNasRColumn), Value, dt760_001.DatNasRColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The birthplace code, town name and province are three independent columns. Setting one
        ''' does not update the others, so keeping them consistent is up to the caller.
        ''' </summary>
        Public Property CodComNasR() As String
            Get
                Return GetFieldString(Me(dt760_001.CodComNasRColumn), dt760_001.CodComNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodComNasRColumn), Value, dt760_001.CodComNasRColumn.ColumnName)
            End Set
        End Property
        Public Property ComNasR() As String
            Get
                Return GetFieldString(Me(dt760_001.ComNasRColumn), dt760_001.ComNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ComNasRColumn), Value, dt760_001.ComNasRColumn.ColumnName)
            End Set
        End Property
        Public Property ProNasR() As String
            Get
                Return GetFieldString(Me(dt760_001.ProNasRColumn), dt760_001.ProNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.ProNasRColumn), Value, dt760_001.ProNasRColumn.ColumnName)
            End Set
        End Property
        Public Property CodCarR() As Int16
            Get
                ' GetFieldShort receives the cell value and column name and returns the value as a
                ' 16-bit integer for this Int16 property.
                Return GetFieldShort(Me(dt760_001.CodCarRColumn), dt760_001.CodCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The short is turned into bridator decimal text and looked up as a substring of the
                ' pipe-separated list. For example, 10 gives "10" and is stored, while 7, 11 and
                ' 12 do not occur in the list and are rejected.
                If Not "0|1|2|3|4|5|6|8|9|10|13|14|15".Contains(Value.ToString) Then
                    ' The message shows the value's decimal text; for example 7 produces "Il
                    ' valore 7 ..." followed by the column name CodCarR.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodCarR della tabella 760_001", Value.ToString))
                    ' As with the sex codes, a rejected office code is not written and no
                    ' exception reaches the caller, so the column keeps bridator old value.
                    Exit Property
                End If
                ' Accepted values such as 13 are written as the Int16 itself. The string form was
                ' used only for the list lookup.
                SetField(Me(dt760_001.CodCarRColumn), Value, dt760_001.CodCarRColumn.ColumnName)
            End Set
        End Property
        Public Property DatCarR() As String
            Get
                Return GetFieldString(Me(dt760_001.DatCarRColumn), dt760_001.DatCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatCarRColumn), Value, dt760_001.DatCarRColumn.ColumnName)
            End Set
        End Property
        Public Property TelefonoR() As String
            Get
                Return GetFieldString(Me(dt760_001.TelefonoRColumn), dt760_001.TelefonoRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.TelefonoRColumn), Value, dt760_001.TelefonoRColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RifConv is also an Int16 column, but unlike CodCarR it has no allowed-value list, so any
        ''' value from -32768 to 32767 is written.
        ''' </summary>
        Public Property RifConv() As Int16
            Get
                Return GetFieldShort(Me(dt760_001.RifConvColumn), dt760_001.RifConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_001.RifConvColumn), Value, dt760_001.RifConvColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The mail flags and sent markers are strings with no allowed-value list, so whatever text
        ''' is passed is written unchanged.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return GetFieldString(Me(dt760_001.NonInviareMailColumn), dt760_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NonInviareMailColumn), Value, dt760_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataSoc() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataSocColumn), dt760_001.MailInviataSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataSocColumn), Value, dt760_001.MailInviataSocColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataEnti() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataEntiColumn), dt760_001.MailInviataEntiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataEntiColumn), Value, dt760_001.MailInviataEntiColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataImpTel() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataImpTelColumn), dt760_001.MailInviataImpTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataImpTelColumn), Value, dt760_001.MailInviataImpTelColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' These CNM columns repeat the pattern of the flag and sent-marker columns above but are
        ''' stored separately. Setting one group never changes the other.
        ''' </summary>
        Public Property NonInviareMailCNM() As String
            Get
                Return GetFieldString(Me(dt760_001.NonInviareMailCNMColumn), dt760_001.NonInviareMailCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NonInviareMailCNMColumn), Value, dt760_001.NonInviareMailCNMColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataCNM() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInviataCNMColumn), dt760_001.MailInviataCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInviataCNMColumn), Value, dt760_001.MailInviataCNMColumn.ColumnName)
            End Set
        End Property
        Public Property MailInvImpTelCNM() As String
            Get
                Return GetFieldString(Me(dt760_001.MailInvImpTelCNMColumn), dt760_001.MailInvImpTelCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.MailInvImpTelCNMColumn), Value, dt760_001.MailInvImpTelCNMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodAnaInc is written as given, and nothing here relates it to the personal-data columns
        ''' that follow.
        ''' </summary>
        Public Property CodAnaInc() As String
            Get
                Return GetFieldString(Me(dt760_001.CodAnaIncColumn), dt760_001.CodAnaIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodAnaIncColumn), Value, dt760_001.CodAnaIncColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The change date and time of the office and of the personal data are kept as separate
        ''' string columns, each with bridator own date and time. No check here ties a date to bridator time.
        ''' </summary>
        Public Property DatVarCarInc() As String
            Get
                Return GetFieldString(Me(dt760_001.DatVarCarIncColumn), dt760_001.DatVarCarIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatVarCarIncColumn), Value, dt760_001.DatVarCarIncColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarCarInc() As String
            Get
                Return GetFieldString(Me(dt760_001.OraVarCarIncColumn), dt760_001.OraVarCarIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.OraVarCarIncColumn), Value, dt760_001.OraVarCarIncColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The personal-data change date and time are written separately, like the office pair
        ''' above. Setting only the date leaves whatever time was already in the row.
        ''' </summary>
        Public Property DatVarAnaInc() As String
            Get
                Return GetFieldString(Me(dt760_001.DatVarAnaIncColumn), dt760_001.DatVarAnaIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatVarAnaIncColumn), Value, dt760_001.DatVarAnaIncColumn.ColumnName)
            End Set
        End Property
        Public Property OraVarAnaInc() As String
            Get
                Return GetFieldString(Me(dt760_001.OraVarAnaIncColumn), dt760_001.OraVarAnaIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.OraVarAnaIncColumn), Value, dt760_001.OraVarAnaIncColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodFisInc is stored as given, with no length or character check in this setter.
        ''' </summary>
        Public Property CodFisInc() As String
            Get
                Return GetFieldString(Me(dt760_001.CodFisIncColumn), dt760_001.CodFisIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodFisIncColumn), Value, dt760_001.CodFisIncColumn.ColumnName)
            End Set
        End Property
        Public Property CognomeInc() As String
            Get
                Return GetFieldString(Me(dt760_001.CognomeIncColumn), dt760_001.CognomeIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CognomeIncColumn), Value, dt760_001.CognomeIncColumn.ColumnName)
            End Set
        End Property
        Public Property NomeInc() As String
            Get
                Return GetFieldString(Me(dt760_001.NomeIncColumn), dt760_001.NomeIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.NomeIncColumn), Value, dt760_001.NomeIncColumn.ColumnName)
            End Set
        End Property
        Public Property SessoInc() As String
            Get
                Return GetFieldString(Me(dt760_001.SessoIncColumn), dt760_001.SessoIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the same rule as SessoR, applied to the second person: a blank, "M" or
                ' "F", matched as a whole entry of " |M|F".
                If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
                    ' The message names SessoInc, so the user can tell which of the two sex fields
                    ' held the rejected value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc della tabella 760_001", Value.ToString))
                    Exit Property
                End If
                ' As in SessoR, SetField runs only for Nothing or for an exact match of one list
                ' entry.
                SetField(Me(dt760_001.SessoIncColumn), Value, dt760_001.SessoIncColumn.ColumnName)
            End Set
        End Property
        Public Property DatNasInc() As String
            Get
                Return GetFieldString(Me(dt760_001.DatNasIncColumn), dt760_001.DatNasIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.DatNasIncColumn), Value, dt760_001.DatNasIncColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the code column is exposed here for the second person's birthplace; no town name or
        ''' province property is defined for it in this class.
        ''' </summary>
        Public Property CodComNasInc() As String
            Get
                Return GetFieldString(Me(dt760_001.CodComNasIncColumn), dt760_001.CodComNasIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_001.CodComNasIncColumn), Value, dt760_001.CodComNasIncColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
