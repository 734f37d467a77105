' Exposes each column of a _760_001Row as a typed property. Each getter takes the row's current
' value for the matching column of dt760_001 and passes it, with the column name, to the
' base-class GetFieldString or GetFieldShort. Each setter passes the new value, the current value
' and the column name to SetField. Free-text columns are written as given. Natura, Situaz,
' SituazCM, EventiEcc, CanoneRAI, Onlus and CodSetAtt first test the value against a fixed list of
' codes; on a miss they show a modal message and write nothing. A rejected write never raises an
' exception, so callers cannot catch it.
Partial Public Class dsAnagrafica760Prec
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property TelFax() As String
            Get
                ' Me(column) fetches the row's stored value for TelFax, and that value plus the
                ' column's name go to GetFieldString, which yields the returned String. Every
                ' String getter in this class follows this shape and differs only in the column.
                Return Me.GetFieldString(Me(Me.dt760_001.TelFaxColumn), Me.dt760_001.TelFaxColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No check is made here, so any string reaches SetField as given, including
                ' Nothing or an empty one. The other unchecked setters in this class work the same
                ' way.
                Me.SetField(Me(Me.dt760_001.TelFaxColumn), Value, Me.dt760_001.TelFaxColumn.ColumnName)
            End Set
        End Property
        Public Property Denom1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.Denom1Column), Me.dt760_001.Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.Denom1Column), Value, Me.dt760_001.Denom1Column.ColumnName)
            End Set
        End Property
        Public Property Denom2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.Denom2Column), Me.dt760_001.Denom2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.Denom2Column), Value, Me.dt760_001.Denom2Column.ColumnName)
            End Set
        End Property
        Public Property EMail() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.EMailColumn), Me.dt760_001.EMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.EMailColumn), Value, Me.dt760_001.EMailColumn.ColumnName)
            End Set
        End Property
        Public Property CodComLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComLegColumn), Me.dt760_001.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodComLegColumn), Value, Me.dt760_001.CodComLegColumn.ColumnName)
            End Set
        End Property
        Public Property ComLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComLegColumn), Me.dt760_001.ComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ComLegColumn), Value, Me.dt760_001.ComLegColumn.ColumnName)
            End Set
        End Property
        Public Property ProLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProLegColumn), Me.dt760_001.ProLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ProLegColumn), Value, Me.dt760_001.ProLegColumn.ColumnName)
            End Set
        End Property
        Public Property IndLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IndLegColumn), Me.dt760_001.IndLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.IndLegColumn), Value, Me.dt760_001.IndLegColumn.ColumnName)
            End Set
        End Property
        Public Property CapLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CapLegColumn), Me.dt760_001.CapLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CapLegColumn), Value, Me.dt760_001.CapLegColumn.ColumnName)
            End Set
        End Property
        Public Property CodComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComFisColumn), Me.dt760_001.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodComFisColumn), Value, Me.dt760_001.CodComFisColumn.ColumnName)
            End Set
        End Property
        Public Property ComFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComFisColumn), Me.dt760_001.ComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ComFisColumn), Value, Me.dt760_001.ComFisColumn.ColumnName)
            End Set
        End Property
        Public Property ProFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProFisColumn), Me.dt760_001.ProFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ProFisColumn), Value, Me.dt760_001.ProFisColumn.ColumnName)
            End Set
        End Property
        Public Property IndFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IndFisColumn), Me.dt760_001.IndFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.IndFisColumn), Value, Me.dt760_001.IndFisColumn.ColumnName)
            End Set
        End Property
        Public Property CapFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CapFisColumn), Me.dt760_001.CapFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CapFisColumn), Value, Me.dt760_001.CapFisColumn.ColumnName)
            End Set
        End Property
        Public Property CodReg_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodReg_IrapColumn), Me.dt760_001.CodReg_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CodReg_IrapColumn), Value, Me.dt760_001.CodReg_IrapColumn.ColumnName)
            End Set
        End Property
        Public Property Natura() As Int16
            Get
                ' Int16 columns are read through GetFieldShort instead of GetFieldString, with the
                ' same two arguments: the row's current value for the column and the column name.
                Return Me.GetFieldShort(Me(Me.dt760_001.NaturaColumn), Me.dt760_001.NaturaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' A value outside this list is not stored. The setter shows a message box and
                ' returns, so the column keeps bridator previous value and the caller gets no
                ' exception or return flag. Reading the property back is the only way to see
                ' that the assignment was dropped. The list has gaps: 23 to 28, 34, 46 to 49
                ' and 60 are all rejected, for example.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|29|50|51|52|53|54|55|56|57|58|59|61|30|31|32|33|35|36|37|38|39|40|41|42|43|44|45".Contains(Value.ToString) Then
                    ' The test is String.Contains on the whole pipe-joined text, not a split. The
                    ' text of an Int16 never holds a pipe, and every digit run inside the list is
                    ' itself a listed code. So this substring test accepts exactly the listed
                    ' numbers: 29 matches, 23 never occurs, and -1 fails on its minus sign.
                    Me.SetField(Me(Me.dt760_001.NaturaColumn), Value, Me.dt760_001.NaturaColumn.ColumnName)
                Else
                    ' MsgBox is modal, so the setter does not return until the user dismisses the
                    ' message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Natura della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property Situaz() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SituazColumn), Me.dt760_001.SituazColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Situaz is a String. Assigning Nothing skips the list check and clears the
                ' column without a message. Any other value not on
                ' the list is dropped with a message, as for Natura.
                If Value Is Nothing OrElse "6|1|2|3|4|5|7".Split("|"c).Contains(Value.ToString) Then
                    ' Split followed by Contains compares whole tokens, so only the exact strings
                    ' 1 to 7 pass. An empty string, " 3" or "03" is rejected and reported.
                    Me.SetField(Me(Me.dt760_001.SituazColumn), Value, Me.dt760_001.SituazColumn.ColumnName)
                Else
                    ' Value cannot be Nothing here, because Nothing took the first branch. So
                    ' Value.ToString in the message does not meet a null reference.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situaz della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property SituazCM() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.SituazCMColumn), Me.dt760_001.SituazCMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This uses the same substring test as Natura. The text holds only the single
                ' digits 0, 1 and 2, so a value such as 12 finds no "12" and is rejected; exactly
                ' those three codes are stored.
                If "0|1|2".Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt760_001.SituazCMColumn), Value, Me.dt760_001.SituazCMColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SituazCM della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property FisFus() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.FisFusColumn), Me.dt760_001.FisFusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.FisFusColumn), Value, Me.dt760_001.FisFusColumn.ColumnName)
            End Set
        End Property
        Public Property EventiEcc() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.EventiEccColumn), Me.dt760_001.EventiEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Unlike the other Int16 checks, this one splits the list and compares whole
                ' tokens. So 0, 1, 2 and 99 pass, and 9 is rejected even though the digit 9
                ' appears inside 99.
                If "0|1|2|99".Split("|"c).Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt760_001.EventiEccColumn), Value, Me.dt760_001.EventiEccColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EventiEcc della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property EnteAss() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.EnteAssColumn), Me.dt760_001.EnteAssColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No list check is made: any String, Nothing included, goes straight to SetField,
                ' as for GrandiContr below.
                Me.SetField(Me(Me.dt760_001.EnteAssColumn), Value, Me.dt760_001.EnteAssColumn.ColumnName)
            End Set
        End Property
        Public Property GrandiContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.GrandiContrColumn), Me.dt760_001.GrandiContrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.GrandiContrColumn), Value, Me.dt760_001.GrandiContrColumn.ColumnName)
            End Set
        End Property
        Public Property CanoneRAI() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.CanoneRAIColumn), Me.dt760_001.CanoneRAIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This accepts 0 to 3. The substring test is exact here because the text holds
                ' only those single digits, so 10 or 23 find no match and leave the column
                ' unchanged.
                If "0|1|2|3".Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt760_001.CanoneRAIColumn), Value, Me.dt760_001.CanoneRAIColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CanoneRAI della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property Onlus() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.OnlusColumn), Me.dt760_001.OnlusColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Onlus uses the same four codes and the same substring test as CanoneRAI. A
                ' rejected value leaves the column unchanged and shows a message naming Onlus.
                If "0|1|2|3".Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt760_001.OnlusColumn), Value, Me.dt760_001.OnlusColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Onlus della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property CodSetAtt() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.CodSetAttColumn), Me.dt760_001.CodSetAttColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Accepts 0 through 11; a rejected value is reported only through the message
                ' box, and the column keeps bridator previous value.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    ' 10 and 11 match as substrings of the "|10|11" tail. 12 is rejected because
                    ' the text holds "1|2" but never "12".
                    Me.SetField(Me(Me.dt760_001.CodSetAttColumn), Value, Me.dt760_001.CodSetAttColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodSetAtt della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        Public Property CodAnaR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnaRColumn), Me.dt760_001.CodAnaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' CodAnaR, like the other free-text columns, is written through SetField without
                ' any validation.
                Me.SetField(Me(Me.dt760_001.CodAnaRColumn), Value, Me.dt760_001.CodAnaRColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
