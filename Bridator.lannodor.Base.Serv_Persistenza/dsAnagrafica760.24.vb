Imports System.Data.SqlClient

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each checklist question is stored as two independent string columns, one for Yes and one
        ''' for No. Setting one never clears or changes bridator partner, so a row can hold both answers
        ''' or neither. Any rule that the two exclude each other has to be enforced by whoever
        ''' writes them.
        ''' </summary>
        Public Property ChkLst_CredEmergYes() As String
            Get
                ' The current value is read through the DataRow indexer before GetFieldString
                ' runs. Reading from a row in the Deleted state therefore throws rather than
                ' returning a value.
                Return GetFieldString(Me(Me.dt760_088.ChkLst_CredEmergYesColumn), Me.dt760_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same column object appears twice in every accessor, once for the indexer and
                ' once for bridator ColumnName. Both must name the same column, or the base row
                ' receives one field's value under another field's name.
                SetField(Me(Me.dt760_088.ChkLst_CredEmergYesColumn), Value, Me.dt760_088.ChkLst_CredEmergYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes here touch only the No column. The Yes/No pairs that follow repeat this
        ''' pattern unchanged for every question down to the ledger entries.
        ''' </summary>
        Public Property ChkLst_CredEmergNo() As String
            Get
                ' The indexer returns an Object that can be DBNull.Value for an empty cell.
                ' GetFieldString turns it into the String this property returns, and the column
                ' name travels with it.
                Return GetFieldString(Me(Me.dt760_088.ChkLst_CredEmergNoColumn), Me.dt760_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is read before SetField is called, so SetField gets the row's current
                ' value first, then the new value, then the column name. On a Deleted row that
                ' read throws, and the assignment fails before SetField runs.
                SetField(Me(Me.dt760_088.ChkLst_CredEmergNoColumn), Value, Me.dt760_088.ChkLst_CredEmergNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CompAnno pair has the same two-column shape as CredEmerg. Assigning this Yes
        ''' property leaves whatever ChkLst_CompAnnoNo already holds.
        ''' </summary>
        Public Property ChkLst_CompAnnoYes() As String
            Get
                ' This class supplies no default. An unset cell goes to GetFieldString unchanged,
                ' so what a caller sees for an unanswered question is decided in the base row.
                Return GetFieldString(Me(Me.dt760_088.ChkLst_CompAnnoYesColumn), Me.dt760_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value is not trimmed, normalised or checked against any Yes marker here.
                ' Whatever string the caller passes, including Nothing, reaches SetField as given.
                SetField(Me(Me.dt760_088.ChkLst_CompAnnoYesColumn), Value, Me.dt760_088.ChkLst_CompAnnoYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller that wants the question to hold only a No answer has to clear
        ''' ChkLst_CompAnnoYes itself. This setter does not touch it.
        ''' </summary>
        Public Property ChkLst_CompAnnoNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_CompAnnoNoColumn), Me.dt760_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_CompAnnoNoColumn), Value, Me.dt760_088.ChkLst_CompAnnoNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ConF24Sal and ConF24Acc pairs differ only in their Sal/Acc suffix. Every column here
        ''' is typed String, so pointing one accessor at the other pair's column still compiles and
        ''' silently moves an answer between questions.
        ''' </summary>
        Public Property ChkLst_ConF24SalYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_ConF24SalYesColumn), Me.dt760_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column comes from dt760_088 on each call, so this setter depends on that
                ' table exposing ChkLst_ConF24SalYesColumn whenever the row is written.
                SetField(Me(Me.dt760_088.ChkLst_ConF24SalYesColumn), Value, Me.dt760_088.ChkLst_ConF24SalYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24SalNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_ConF24SalNoColumn), Me.dt760_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_ConF24SalNoColumn), Value, Me.dt760_088.ChkLst_ConF24SalNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the accounts-side F24 pair, kept apart from the ConF24Sal pair above. It follows
        ''' the same independent Yes/No rule.
        ''' </summary>
        Public Property ChkLst_ConF24AccYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_ConF24AccYesColumn), Me.dt760_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_ConF24AccYesColumn), Value, Me.dt760_088.ChkLst_ConF24AccYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConF24AccNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_ConF24AccNoColumn), Me.dt760_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The read of the current No value happens on every assignment, even when the new
                ' value matches it. Whether an unchanged value is skipped is left to SetField.
                SetField(Me(Me.dt760_088.ChkLst_ConF24AccNoColumn), Value, Me.dt760_088.ChkLst_ConF24AccNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RitenSub pair follows the same pattern. Both of its columns can hold text at once,
        ''' so code that reads it must decide which answer wins.
        ''' </summary>
        Public Property ChkLst_RitenSubYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_RitenSubYesColumn), Me.dt760_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_RitenSubYesColumn), Value, Me.dt760_088.ChkLst_RitenSubYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RitenSubNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_RitenSubNoColumn), Me.dt760_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_RitenSubNoColumn), Value, Me.dt760_088.ChkLst_RitenSubNoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The CreImpInd pair starts the second half of the return checklist. The blank line above
        ''' it does not change how the row or its columns behave.
        ''' </summary>
        Public Property ChkLst_CreImpIndYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_CreImpIndYesColumn), Me.dt760_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_CreImpIndYesColumn), Value, Me.dt760_088.ChkLst_CreImpIndYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading this No property never consults ChkLst_CreImpIndYes. A row with both columns
        ''' filled returns both values unchanged.
        ''' </summary>
        Public Property ChkLst_CreImpIndNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_CreImpIndNoColumn), Me.dt760_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_CreImpIndNoColumn), Value, Me.dt760_088.ChkLst_CreImpIndNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PerdPreg and UtiPerPre pairs have similar abbreviations. Check each column reference
        ''' against the property name when copying either block.
        ''' </summary>
        Public Property ChkLst_PerdPregYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_PerdPregYesColumn), Me.dt760_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_PerdPregYesColumn), Value, Me.dt760_088.ChkLst_PerdPregYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PerdPregNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_PerdPregNoColumn), Me.dt760_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_PerdPregNoColumn), Value, Me.dt760_088.ChkLst_PerdPregNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The UtiPerPre Yes column is independent of the PerdPreg pair above. Nothing here links
        ''' one question's answer to another's.
        ''' </summary>
        Public Property ChkLst_UtiPerPreYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_UtiPerPreYesColumn), Me.dt760_088.ChkLst_UtiPerPreYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_UtiPerPreYesColumn), Value, Me.dt760_088.ChkLst_UtiPerPreYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_UtiPerPreNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_UtiPerPreNoColumn), Me.dt760_088.ChkLst_UtiPerPreNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_UtiPerPreNoColumn), Value, Me.dt760_088.ChkLst_UtiPerPreNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ContrPos pair again maps one property to one column, with no conversion beyond what
        ''' GetFieldString and SetField do.
        ''' </summary>
        Public Property ChkLst_ContrPosYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_ContrPosYesColumn), Me.dt760_088.ChkLst_ContrPosYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_ContrPosYesColumn), Value, Me.dt760_088.ChkLst_ContrPosYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ContrPosNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_ContrPosNoColumn), Me.dt760_088.ChkLst_ContrPosNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_ContrPosNoColumn), Value, Me.dt760_088.ChkLst_ContrPosNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The VistoCon pair closes the return questions. The checklist date and the ledger
        ''' questions follow it.
        ''' </summary>
        Public Property ChkLst_VistoConYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_VistoConYesColumn), Me.dt760_088.ChkLst_VistoConYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_VistoConYesColumn), Value, Me.dt760_088.ChkLst_VistoConYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter goes through the indexer like every other accessor here, so reading it on a
        ''' Deleted row throws instead of returning the last value.
        ''' </summary>
        Public Property ChkLst_VistoConNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLst_VistoConNoColumn), Me.dt760_088.ChkLst_VistoConNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLst_VistoConNoColumn), Value, Me.dt760_088.ChkLst_VistoConNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the checklist date, yet it is typed as String and passed through unparsed. No
        ''' format or range is checked here, so whatever text the caller supplies reaches the column
        ''' as given.
        ''' </summary>
        Public Property DatChkLst_Redd() As String
            Get
                ' The value comes back as text. Comparing or sorting these strings orders them
                ' character by character, which matches date order only if every stored value uses
                ' a format that sorts that way.
                Return GetFieldString(Me(Me.dt760_088.DatChkLst_ReddColumn), Me.dt760_088.DatChkLst_ReddColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No parsing happens before the write. Empty or malformed text is stored as given,
                ' and any later date conversion has to cope with it.
                SetField(Me(Me.dt760_088.DatChkLst_ReddColumn), Value, Me.dt760_088.DatChkLst_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ledger questions use the ChkLstI_ prefix, while the return questions above use
        ''' ChkLst_. Each accessor names bridator column in three places per getter and setter. A pair
        ''' copied from a neighbour but left naming the neighbour's column would silently read or
        ''' write the wrong answer.
        ''' </summary>
        Public Property ChkLstI_LibriContYes() As String
            Get
                ' This LibriCont Yes column belongs to the ledger block. Its No partner is
                ' ChkLstI_LibriContNo, not any ChkLst_ property above.
                Return GetFieldString(Me(Me.dt760_088.ChkLstI_LibriContYesColumn), Me.dt760_088.ChkLstI_LibriContYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLstI_LibriContYesColumn), Value, Me.dt760_088.ChkLstI_LibriContYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The No accessor mirrors the Yes one exactly. Only the column object changes, and it must
        ''' be changed in all four places across the getter and setter.
        ''' </summary>
        Public Property ChkLstI_LibriContNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLstI_LibriContNoColumn), Me.dt760_088.ChkLstI_LibriContNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLstI_LibriContNoColumn), Value, Me.dt760_088.ChkLstI_LibriContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The LibroGior pair follows the same independent two-column rule as the other ledger
        ''' questions.
        ''' </summary>
        Public Property ChkLstI_LibroGiorYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLstI_LibroGiorYesColumn), Me.dt760_088.ChkLstI_LibroGiorYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLstI_LibroGiorYesColumn), Value, Me.dt760_088.ChkLstI_LibroGiorYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_LibroGiorNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLstI_LibroGiorNoColumn), Me.dt760_088.ChkLstI_LibroGiorNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLstI_LibroGiorNoColumn), Value, Me.dt760_088.ChkLstI_LibroGiorNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RegBeni is the last ledger question here. Its Yes and No columns are read and written
        ''' separately, like every other pair in this class.
        ''' </summary>
        Public Property ChkLstI_RegBeniYes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLstI_RegBeniYesColumn), Me.dt760_088.ChkLstI_RegBeniYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_088.ChkLstI_RegBeniYesColumn), Value, Me.dt760_088.ChkLstI_RegBeniYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstI_RegBeniNo() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChkLstI_RegBeniNoColumn), Me.dt760_088.ChkLstI_RegBeniNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the last setter in the row class. Like every setter above, it reads the
                ' current value, then passes the current value, the new value and the column name
                ' to SetField.
                SetField(Me(Me.dt760_088.ChkLstI_RegBeniNoColumn), Value, Me.dt760_088.ChkLstI_RegBeniNoColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
