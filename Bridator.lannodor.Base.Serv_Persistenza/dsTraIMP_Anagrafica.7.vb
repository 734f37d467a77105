Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        ''' <summary>
        ''' All properties follow one pattern: the cell is fetched with Me(column) and handed to a
        ''' typed base-class helper together with the column name. Short properties use
        ''' GetFieldShort and String properties use GetFieldString. If a property's type changes,
        ''' bridator helper must change to match the column's data type.
        ''' </summary>
        Public Property Tassazione() As Short
            Get
                ' The cell is read through Me(column) before GetFieldShort runs, so the helper
                ' receives the row's default version: the proposed value while an edit is open,
                ' otherwise the current one. On a deleted row this indexer throws before the
                ' helper is reached.
                Return Me.GetFieldShort(Me(Me.dtIMP_001.TassazioneColumn), Me.dtIMP_001.TassazioneColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Setters of Short properties accept only -32768 to 32767. The type conversion
                ' rejects a wider value before SetField is called.
                Me.SetField(Me(Me.dtIMP_001.TassazioneColumn), value, Me.dtIMP_001.TassazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String properties have the same shape as the Short ones but read through GetFieldString.
        ''' The setters call the same SetField name for both types and hand the value over as
        ''' received.
        ''' </summary>
        Public Property Trasparenza() As String
            Get
                ' Nothing here trims, pads or checks the length of the text. The result of
                ' GetFieldString goes straight back to the caller.
                Return Me.GetFieldString(Me(Me.dtIMP_001.TrasparenzaColumn), Me.dtIMP_001.TrasparenzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument reads the old cell value, so every setter touches the row
                ' twice: once to read and once to write. On a deleted row that read throws, and
                ' SetField is never called.
                Me.SetField(Me(Me.dtIMP_001.TrasparenzaColumn), value, Me.dtIMP_001.TrasparenzaColumn.ColumnName)
            End Set
        End Property

        Public Property GeneraScCont() As Short
            Get
                ' Short and String columns are mixed in no fixed order. The property type, not its
                ' position, decides which getter helper applies, so check the type before copying
                ' a neighbouring property.
                Return Me.GetFieldShort(Me(Me.dtIMP_001.GeneraScContColumn), Me.dtIMP_001.GeneraScContColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.GeneraScContColumn), value, Me.dtIMP_001.GeneraScContColumn.ColumnName)
            End Set
        End Property

        Public Property TassCons() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.TassConsColumn), Me.dtIMP_001.TassConsColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every String setter except Situaz, this one accepts any text, including an
                ' empty string.
                Me.SetField(Me(Me.dtIMP_001.TassConsColumn), value, Me.dtIMP_001.TassConsColumn.ColumnName)
            End Set
        End Property

        Public Property Trust() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.TrustColumn), Me.dtIMP_001.TrustColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.TrustColumn), value, Me.dtIMP_001.TrustColumn.ColumnName)
            End Set
        End Property

        Public Property RegimeSIIQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.RegimeSIIQColumn), Me.dtIMP_001.RegimeSIIQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.RegimeSIIQColumn), value, Me.dtIMP_001.RegimeSIIQColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Despite the Flag prefix this is a Short, not a Boolean. Nothing in this property limits
        ''' it to 0 and 1, so a value such as 2 or -1 is handed to SetField as given.
        ''' </summary>
        Public Property FlagIAnnoFisc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.FlagIAnnoFiscColumn), Me.dtIMP_001.FlagIAnnoFiscColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.FlagIAnnoFiscColumn), value, Me.dtIMP_001.FlagIAnnoFiscColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagIAnnoDed is a separate column from FlagIAnnoFisc, so setting one never changes the
        ''' other.
        ''' </summary>
        Public Property FlagIAnnoDed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.FlagIAnnoDedColumn), Me.dtIMP_001.FlagIAnnoDedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.FlagIAnnoDedColumn), value, Me.dtIMP_001.FlagIAnnoDedColumn.ColumnName)
            End Set
        End Property

        Public Property RicStorico() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.RicStoricoColumn), Me.dtIMP_001.RicStoricoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.RicStoricoColumn), value, Me.dtIMP_001.RicStoricoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalcIres and CalcIrap below each read their own column. Neither setter reads or updates
        ''' the other.
        ''' </summary>
        Public Property CalcIres() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.CalcIresColumn), Me.dtIMP_001.CalcIresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.CalcIresColumn), value, Me.dtIMP_001.CalcIresColumn.ColumnName)
            End Set
        End Property

        Public Property CalcIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.CalcIrapColumn), Me.dtIMP_001.CalcIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.CalcIrapColumn), value, Me.dtIMP_001.CalcIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter makes no format check on the address, so an empty or malformed string reaches
        ''' SetField unchanged.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.EMailColumn), Me.dtIMP_001.EMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.EMailColumn), value, Me.dtIMP_001.EMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NonInviareMail and MailInviata are String columns, so no Boolean conversion takes place
        ''' here. Nothing ties them to EMail: changing or clearing EMail leaves both as they were.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.NonInviareMailColumn), Me.dtIMP_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.NonInviareMailColumn), value, Me.dtIMP_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviata() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.MailInviataColumn), Me.dtIMP_001.MailInviataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing MailInviata does not touch NonInviareMail. Any rule that links the two
                ' has to be enforced by the caller.
                Me.SetField(Me(Me.dtIMP_001.MailInviataColumn), value, Me.dtIMP_001.MailInviataColumn.ColumnName)
            End Set
        End Property

        Public Property AttCess() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.AttCessColumn), Me.dtIMP_001.AttCessColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.AttCessColumn), value, Me.dtIMP_001.AttCessColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodReg and Regione further down are stored independently. Neither setter derives one
        ''' from the other.
        ''' </summary>
        Public Property CodReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodRegColumn), Me.dtIMP_001.CodRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.CodRegColumn), value, Me.dtIMP_001.CodRegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAtt and DesAtt are separate String columns. Changing the code does not refresh the
        ''' description, so a caller that changes one must set the other as well.
        ''' </summary>
        Public Property CodAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.CodAttColumn), Me.dtIMP_001.CodAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.CodAttColumn), value, Me.dtIMP_001.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property DesAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.DesAttColumn), Me.dtIMP_001.DesAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.DesAttColumn), value, Me.dtIMP_001.DesAttColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoCont is read as a Short like the other numeric codes here. Its setter accepts the
        ''' full Short range without narrowing it to a set of codes.
        ''' </summary>
        Public Property TipoCont() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.TipoContColumn), Me.dtIMP_001.TipoContColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.TipoContColumn), value, Me.dtIMP_001.TipoContColumn.ColumnName)
            End Set
        End Property

        Public Property ImpCon() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.ImpConColumn), Me.dtIMP_001.ImpConColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.ImpConColumn), value, Me.dtIMP_001.ImpConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' StatoDiv and StatoPF below are independent Short columns with identical accessors. Only
        ''' the column object differs between them.
        ''' </summary>
        Public Property StatoDiv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.StatoDivColumn), Me.dtIMP_001.StatoDivColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.StatoDivColumn), value, Me.dtIMP_001.StatoDivColumn.ColumnName)
            End Set
        End Property

        Public Property StatoPF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.StatoPFColumn), Me.dtIMP_001.StatoPFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.StatoPFColumn), value, Me.dtIMP_001.StatoPFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Regione is plain text with no lookup against CodReg or any list. Whatever string is
        ''' assigned is passed to SetField.
        ''' </summary>
        Public Property Regione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.RegioneColumn), Me.dtIMP_001.RegioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.RegioneColumn), value, Me.dtIMP_001.RegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalcDispIrap is a Short, while DispIrap below is a String. The two are different columns
        ''' and nothing here keeps them consistent.
        ''' </summary>
        Public Property CalcDispIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.CalcDispIrapColumn), Me.dtIMP_001.CalcDispIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.CalcDispIrapColumn), value, Me.dtIMP_001.CalcDispIrapColumn.ColumnName)
            End Set
        End Property

        Public Property CodSog() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_001.CodSogColumn), Me.dtIMP_001.CodSogColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_001.CodSogColumn), value, Me.dtIMP_001.CodSogColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DispIrap is the last accessor without validation. Its setter writes the value directly,
        ''' like all those above.
        ''' </summary>
        Public Property DispIrap() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_001.DispIrapColumn), Me.dtIMP_001.DispIrapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_001.DispIrapColumn), value, Me.dtIMP_001.DispIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Situaz is the only property that validates bridator value. Every other setter passes the
        ''' value to SetField unchecked.
        ''' </summary>
        Public Property Situaz() As String
            Get
                ' The allowed codes are checked only in the setter. This getter returns whatever
                ' the cell holds, so a value placed in the row without going through the property,
                ' for instance when the table is filled from a data source, comes back unchanged
                ' even if it is not in the list. The setter's check is an exact string match, so 3
                ' passes but 03 or 3 followed by a space is rejected.
                Return Me.GetFieldString(Me(Me.dtIMP_001.SituazColumn), Me.dtIMP_001.SituazColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The check looks up whole codes in the pipe-separated list. A single digit
                ' 1 to 7 passes, while a code such as 8 or 0 is rejected. A Nothing value
                ' skips the check and clears the column.
                If value IsNot Nothing AndAlso Not "6|1|2|3|4|5|7".Split("|"c).Contains(value.ToString) Then
                    ' MsgBox is modal, so the assignment blocks until the user closes the dialog.
                    ' It also needs an interactive session: a batch or service process that sets
                    ' an unlisted code will stop here.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situaz della tabella IMP_001", value.ToString))
                    ' On a rejected code the setter returns silently after the message box. The
                    ' column keeps bridator previous value and no exception reaches the caller, so code
                    ' that assigns Situaz cannot tell from the call whether the write happened.
                    ' Callers that must know have to read the property back.
                    Return
                End If

                ' The write comes only after validation so that an invalid code never reaches the
                ' row. This matters for any RowChanged handler or for change tracking, which then
                ' sees no modification.
                Me.SetField(Me(Me.dtIMP_001.SituazColumn), value, Me.dtIMP_001.SituazColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
