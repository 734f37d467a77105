' Gives typed read and write access to every column of one row in the 760_088 table. Each property
' reads the current cell through the base class's GetFieldString or GetFieldShort, and writes
' through SetField. Both calls receive the cell value and the name of the column, taken from the
' column object exposed by dt760_088. The columns come in two parallel groups, one suffixed CNM
' and one suffixed IRAP, plus a few unsuffixed fields. The row holds no state of its own beyond
' its cells. Only the two Presenta setters check their input: a value outside 0 to 4 shows a
' message box and leaves the cell unchanged.
Imports System 
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each getter indexes the row by the DataColumn object rather than by a name string, so
        ''' the column lookup and the ColumnName passed alongside it always refer to the same
        ''' column.
        ''' </summary>
        Public Property DicErrRedditi() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.DicErrRedditiColumn), Me.dt760_088.DicErrRedditiColumn.ColumnName)
            End Get
            Set(Value As String)
                ' SetField receives the cell's current value and the new Value together, so it
                ' sees both the old and the new content of the column in one call.
                SetField(Me(Me.dt760_088.DicErrRedditiColumn), Value, Me.dt760_088.DicErrRedditiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other String properties here, this passes the text through unchanged; no length
        ''' or content rule is applied at this level.
        ''' </summary>
        Public Property DicErrStudi() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.DicErrStudiColumn), Me.dt760_088.DicErrStudiColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.DicErrStudiColumn), Value, Me.dt760_088.DicErrStudiColumn.ColumnName)
            End Set
        End Property

        Public Property Annotazioni() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.AnnotazioniColumn), Me.dt760_088.AnnotazioniColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.AnnotazioniColumn), Value, Me.dt760_088.AnnotazioniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AssStudiRFComp and AssStudiRGComp are separate columns with identical access code, so a
        ''' change to one must be repeated by hand on the other.
        ''' </summary>
        Public Property AssStudiRFComp() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.AssStudiRFCompColumn), Me.dt760_088.AssStudiRFCompColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.AssStudiRFCompColumn), Value, Me.dt760_088.AssStudiRFCompColumn.ColumnName)
            End Set
        End Property

        Public Property AssStudiRGComp() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.AssStudiRGCompColumn), Me.dt760_088.AssStudiRGCompColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.AssStudiRGCompColumn), Value, Me.dt760_088.AssStudiRGCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PresenzaSuperBonus is stored as a String, not a Boolean, and no permitted values are
        ''' checked here.
        ''' </summary>
        Public Property PresenzaSuperBonus() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.PresenzaSuperBonusColumn), Me.dt760_088.PresenzaSuperBonusColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.PresenzaSuperBonusColumn), Value, Me.dt760_088.PresenzaSuperBonusColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CNM group starts here and runs through Annotazioni_CNM. The IRAP group from
        ''' InvioAvviso_IRAP onward has the same fields in the same order, minus an annotations
        ''' column.
        ''' </summary>
        Public Property InvioAvviso_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.InvioAvviso_CNMColumn), Me.dt760_088.InvioAvviso_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.InvioAvviso_CNMColumn), Value, Me.dt760_088.InvioAvviso_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAvviso_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.RicezAvviso_CNMColumn), Me.dt760_088.RicezAvviso_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.RicezAvviso_CNMColumn), Value, Me.dt760_088.RicezAvviso_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property InvioAltreCom_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.InvioAltreCom_CNMColumn), Me.dt760_088.InvioAltreCom_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.InvioAltreCom_CNMColumn), Value, Me.dt760_088.InvioAltreCom_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAltreCom_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.RicezAltreCom_CNMColumn), Me.dt760_088.RicezAltreCom_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.RicezAltreCom_CNMColumn), Value, Me.dt760_088.RicezAltreCom_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the Presenta fields in each group are typed as Short; VistoConf and the other
        ''' status-like fields stay String.
        ''' </summary>
        Public Property VistoConf_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.VistoConf_CNMColumn), Me.dt760_088.VistoConf_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.VistoConf_CNMColumn), Value, Me.dt760_088.VistoConf_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property Presenta_CNM() As Short
            Get
                ' The value is read through GetFieldShort, so callers get a Short rather than the
                ' String form used by the neighbouring properties.
                Return GetFieldShort(Me(Me.dt760_088.Presenta_CNMColumn), Me.dt760_088.Presenta_CNMColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' This is a substring test on the text "0|1|2|3|4". A Short's text holds only
                ' digits and possibly a minus sign, and that text never has two digits side by
                ' side. So only 0, 1, 2, 3 and 4 match: 3 gives "3" and passes, 12 gives "12" and
                ' fails, and -1 gives "-1" and fails.
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    ' A rejected value is reported only through a modal message box that names the
                    ' value, column and table. No exception reaches the caller, who cannot tell
                    ' from the call itself that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Presenta_CNM della tabella 760_088", Value.ToString))
                    ' Leaving here skips SetField, so after a rejected assignment the cell still
                    ' holds its previous value.
                    Exit Property
                End If
                SetField(Me(Me.dt760_088.Presenta_CNMColumn), Value, Me.dt760_088.Presenta_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The delivery date is held as a String. Nothing here parses or checks bridator format, so
        ''' any text the caller passes is stored as given.
        ''' </summary>
        Public Property DatConsegna_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.DatConsegna_CNMColumn), Me.dt760_088.DatConsegna_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.DatConsegna_CNMColumn), Value, Me.dt760_088.DatConsegna_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two telematic protocol numbers are stored as independent String columns; nothing
        ''' links or orders them.
        ''' </summary>
        Public Property NumProtTel1_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.NumProtTel1_CNMColumn), Me.dt760_088.NumProtTel1_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.NumProtTel1_CNMColumn), Value, Me.dt760_088.NumProtTel1_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property NumProtTel2_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.NumProtTel2_CNMColumn), Me.dt760_088.NumProtTel2_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.NumProtTel2_CNMColumn), Value, Me.dt760_088.NumProtTel2_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The rejection marker is a String, not a Boolean, so bridator accepted values are not
        ''' enforced here.
        ''' </summary>
        Public Property Scartata_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.Scartata_CNMColumn), Me.dt760_088.Scartata_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.Scartata_CNMColumn), Value, Me.dt760_088.Scartata_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This annotations column is separate from the unsuffixed Annotazioni, and writing one
        ''' does not touch the other.
        ''' </summary>
        Public Property Annotazioni_CNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.Annotazioni_CNMColumn), Me.dt760_088.Annotazioni_CNMColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.Annotazioni_CNMColumn), Value, Me.dt760_088.Annotazioni_CNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Mirrors InvioAvviso_CNM field for field. Any change to how one group is read or written
        ''' usually needs the same change in the other.
        ''' </summary>
        Public Property InvioAvviso_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.InvioAvviso_IRAPColumn), Me.dt760_088.InvioAvviso_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.InvioAvviso_IRAPColumn), Value, Me.dt760_088.InvioAvviso_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAvviso_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.RicezAvviso_IRAPColumn), Me.dt760_088.RicezAvviso_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.RicezAvviso_IRAPColumn), Value, Me.dt760_088.RicezAvviso_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property InvioAltreCom_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.InvioAltreCom_IRAPColumn), Me.dt760_088.InvioAltreCom_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.InvioAltreCom_IRAPColumn), Value, Me.dt760_088.InvioAltreCom_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAltreCom_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.RicezAltreCom_IRAPColumn), Me.dt760_088.RicezAltreCom_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.RicezAltreCom_IRAPColumn), Value, Me.dt760_088.RicezAltreCom_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property VistoConf_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.VistoConf_IRAPColumn), Me.dt760_088.VistoConf_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.VistoConf_IRAPColumn), Value, Me.dt760_088.VistoConf_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IRAP group's Short field uses the same GetFieldShort and SetField path as
        ''' Presenta_CNM.
        ''' </summary>
        Public Property Presenta_IRAP() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.Presenta_IRAPColumn), Me.dt760_088.Presenta_IRAPColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' The allowed-values text is repeated verbatim from Presenta_CNM. Changing the
                ' permitted range means editing both literals and both messages, or the two groups
                ' will accept different values.
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Presenta_IRAP della tabella 760_088", Value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dt760_088.Presenta_IRAPColumn), Value, Me.dt760_088.Presenta_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like DatConsegna_CNM, this date is kept as raw text with no parsing on read or write.
        ''' </summary>
        Public Property DatConsegna_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.DatConsegna_IRAPColumn), Me.dt760_088.DatConsegna_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.DatConsegna_IRAPColumn), Value, Me.dt760_088.DatConsegna_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property NumProtTel1_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.NumProtTel1_IRAPColumn), Me.dt760_088.NumProtTel1_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.NumProtTel1_IRAPColumn), Value, Me.dt760_088.NumProtTel1_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As in the CNM group, the second protocol number is independent of the first, and either
        ''' may be set alone.
        ''' </summary>
        Public Property NumProtTel2_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.NumProtTel2_IRAPColumn), Me.dt760_088.NumProtTel2_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.NumProtTel2_IRAPColumn), Value, Me.dt760_088.NumProtTel2_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The IRAP rejection marker is also plain String, matching Scartata_CNM, with no
        ''' accepted-value check.
        ''' </summary>
        Public Property Scartata_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.Scartata_IRAPColumn), Me.dt760_088.Scartata_IRAPColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.Scartata_IRAPColumn), Value, Me.dt760_088.Scartata_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TrasfDaF24Avvenuto belongs to neither the CNM nor the IRAP group. It is a single String
        ''' column using the same get and set path as the rest.
        ''' </summary>
        Public Property TrasfDaF24Avvenuto() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.TrasfDaF24AvvenutoColumn), Me.dt760_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set(Value As String)
                SetField(Me(Me.dt760_088.TrasfDaF24AvvenutoColumn), Value, Me.dt760_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
