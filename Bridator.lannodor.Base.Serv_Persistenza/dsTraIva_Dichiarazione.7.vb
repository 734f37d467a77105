Imports Bridator.Framework.Base.Serv_DefBase
Partial Class dsTraIva_Dichiarazione
Inherits DataSetBase

#Region "_IVA_001Row"
Partial Public Class _IVA_001Row
    Inherits DataRowBase 
    ''' <summary>
    ''' Most properties in this block share one pattern. The getter passes the row's current cell
    ''' (read through the default indexer with the typed column) and the column name to
    ''' GetFieldString. The setter passes that current cell, the new value and the name to SetField.
    ''' Only SessoInc and TipoSoggInc add a check before writing.
    ''' </summary>
    Public Property CapFisF() As String
        Get
            ' This getter adds no handling of its own for an empty or DBNull cell, so what such a
            ' cell becomes is decided by GetFieldString.
            Return GetFieldString(Me(dtIVA_001.CapFisFColumn), dtIVA_001.CapFisFColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' No comparison with the old value and no length check happen here, so any string,
            ' including Nothing, is handed straight to SetField.
            SetField(Me(dtIVA_001.CapFisFColumn), value, dtIVA_001.CapFisFColumn.ColumnName)
        End Set
    End Property 
    Public Property CodComFisF() As String
        Get
            Return GetFieldString(Me(dtIVA_001.CodComFisFColumn), dtIVA_001.CodComFisFColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.CodComFisFColumn), value, dtIVA_001.CodComFisFColumn.ColumnName)
        End Set
    End Property 
    Public Property ComFisF() As String
        Get
            Return GetFieldString(Me(dtIVA_001.ComFisFColumn), dtIVA_001.ComFisFColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.ComFisFColumn), value, dtIVA_001.ComFisFColumn.ColumnName)
        End Set
    End Property 
    Public Property ProFisF() As String
        Get
            Return GetFieldString(Me(dtIVA_001.ProFisFColumn), dtIVA_001.ProFisFColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.ProFisFColumn), value, dtIVA_001.ProFisFColumn.ColumnName)
        End Set
    End Property 
    ''' <summary>
    ''' No allowed-code list is enforced on NonInviareMail or the four MailInviata flags, unlike
    ''' SessoInc and TipoSoggInc, so any text reaches SetField.
    ''' </summary>
    Public Property NonInviareMail() As String
        Get
            Return GetFieldString(Me(dtIVA_001.NonInviareMailColumn), dtIVA_001.NonInviareMailColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.NonInviareMailColumn), value, dtIVA_001.NonInviareMailColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Each MailInviata flag is its own column. Setting one leaves the others and NonInviareMail
    ''' unchanged, so any rule linking them must be applied by the caller.
    ''' </summary>
    Public Property MailInviataDich() As String
        Get
            Return GetFieldString(Me(dtIVA_001.MailInviataDichColumn), dtIVA_001.MailInviataDichColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.MailInviataDichColumn), value, dtIVA_001.MailInviataDichColumn.ColumnName)
        End Set
    End Property
    Public Property MailInviata26LP() As String
        Get
            Return GetFieldString(Me(dtIVA_001.MailInviata26LPColumn), dtIVA_001.MailInviata26LPColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.MailInviata26LPColumn), value, dtIVA_001.MailInviata26LPColumn.ColumnName)
        End Set
    End Property
    Public Property MailInviataTrasSog() As String
        Get
            Return GetFieldString(Me(dtIVA_001.MailInviataTrasSogColumn), dtIVA_001.MailInviataTrasSogColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.MailInviataTrasSogColumn), value, dtIVA_001.MailInviataTrasSogColumn.ColumnName)
        End Set
    End Property
    Public Property MailInviataImpTel() As String
        Get
            Return GetFieldString(Me(dtIVA_001.MailInviataImpTelColumn), dtIVA_001.MailInviataImpTelColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.MailInviataImpTelColumn), value, dtIVA_001.MailInviataImpTelColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' StampaScar is the only flag here typed as Short. The mail flags above are strings, so they
    ''' are read and set as text, not as numbers.
    ''' </summary>
    Public Property StampaScar() As Short
        Get
            ' The value is read through GetFieldShort, so callers receive a Short. How an empty
            ' cell turns into a number depends on that helper.
            Return GetFieldShort(Me(dtIVA_001.StampaScarColumn), dtIVA_001.StampaScarColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' Any Short is accepted here, including negatives. There is no range check like the
            ' one on TipoSoggInc.
            SetField(Me(dtIVA_001.StampaScarColumn), value, dtIVA_001.StampaScarColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' CodAnaInc opens the group of Inc columns that is repeated further on with the suffixes 2 and
    ''' 3. The checks on SessoInc and TipoSoggInc are copied separately into each group, so a change
    ''' to the allowed codes must be made in every copy.
    ''' </summary>
    Public Property CodAnaInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.CodAnaIncColumn), dtIVA_001.CodAnaIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.CodAnaIncColumn), value, dtIVA_001.CodAnaIncColumn.ColumnName)
        End Set
    End Property 
    ''' <summary>
    ''' The change dates and times of the intermediary are plain strings. This property applies no
    ''' format check, unlike the two checked setters below.
    ''' </summary>
    Public Property DatVarCarInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.DatVarCarIncColumn), dtIVA_001.DatVarCarIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.DatVarCarIncColumn), value, dtIVA_001.DatVarCarIncColumn.ColumnName)
        End Set
    End Property 
    ''' <summary>
    ''' The date and time of the same change live in separate columns, and nothing here keeps them
    ''' in step. Setting one leaves the other as it was.
    ''' </summary>
    Public Property OraVarCarInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.OraVarCarIncColumn), dtIVA_001.OraVarCarIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.OraVarCarIncColumn), value, dtIVA_001.OraVarCarIncColumn.ColumnName)
        End Set
    End Property 
    Public Property DatVarAnaInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.DatVarAnaIncColumn), dtIVA_001.DatVarAnaIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.DatVarAnaIncColumn), value, dtIVA_001.DatVarAnaIncColumn.ColumnName)
        End Set
    End Property 
    Public Property OraVarAnaInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.OraVarAnaIncColumn), dtIVA_001.OraVarAnaIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.OraVarAnaIncColumn), value, dtIVA_001.OraVarAnaIncColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' The value is passed to SetField as given, with no upper-casing or length check in this
    ''' setter.
    ''' </summary>
    Public Property CodFisInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.CodFisIncColumn), dtIVA_001.CodFisIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.CodFisIncColumn), value, dtIVA_001.CodFisIncColumn.ColumnName)
        End Set
    End Property
    Public Property CognomeInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.CognomeIncColumn), dtIVA_001.CognomeIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.CognomeIncColumn), value, dtIVA_001.CognomeIncColumn.ColumnName)
        End Set
    End Property
    Public Property NomeInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.NomeIncColumn), dtIVA_001.NomeIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.NomeIncColumn), value, dtIVA_001.NomeIncColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' The getter returns whatever the cell holds. A value that reached the row without going
    ''' through this setter is not filtered by the code check below.
    ''' </summary>
    Public Property SessoInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.SessoIncColumn), dtIVA_001.SessoIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            ' The check splits " |M|F" on the pipes and matches whole entries. "M" and "F"
            ' pass, and so does a single space, but an empty string is refused. A value of Nothing
            ' skips the check and clears the column.
            If value Is Nothing OrElse " |M|F".Split("|"c).Contains(value.ToString) Then
                ' Nothing reaches this line because OrElse tests value Is Nothing first and skips
                ' value.ToString, which would throw on a null reference. The split matters: a
                ' plain substring search in " |M|F" would also accept text such as "M|F" or "|".
                ' The split array holds only " ", "M" and "F", and the match is case-sensitive, so
                ' "m" is refused.
                SetField(Me(dtIVA_001.SessoIncColumn), value, dtIVA_001.SessoIncColumn.ColumnName)
            Else
                ' A rejected value leaves the column as it was. The setter shows a modal message
                ' box and returns normally, so the caller gets no exception and must re-read the
                ' property to learn that nothing changed.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc della tabella IVA_001", value.ToString))
            End If
        End Set
    End Property
    ''' <summary>
    ''' The birth date is free text, like the change dates. No parsing or range check happens on
    ''' either the read or the write side.
    ''' </summary>
    Public Property DatNasInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.DatNasIncColumn), dtIVA_001.DatNasIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.DatNasIncColumn), value, dtIVA_001.DatNasIncColumn.ColumnName)
        End Set
    End Property
    Public Property CodComNasInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.CodComNasIncColumn), dtIVA_001.CodComNasIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.CodComNasIncColumn), value, dtIVA_001.CodComNasIncColumn.ColumnName)
        End Set
    End Property
    Public Property ComNasInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.ComNasIncColumn), dtIVA_001.ComNasIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.ComNasIncColumn), value, dtIVA_001.ComNasIncColumn.ColumnName)
        End Set
    End Property
    Public Property ProNasInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.ProNasIncColumn), dtIVA_001.ProNasIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.ProNasIncColumn), value, dtIVA_001.ProNasIncColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' Unlike StampaScar, this Short column has an allowed set of values enforced in its setter.
    ''' </summary>
    Public Property TipoSoggInc() As Short
        Get
            ' The read side has no range check, so a code outside 0 to 4 that reached the cell by
            ' another path is returned unchanged.
            Return GetFieldShort(Me(dtIVA_001.TipoSoggIncColumn), dtIVA_001.TipoSoggIncColumn.ColumnName)
        End Get
        Set(ByVal value As Short)
            ' The Short is turned into bridator decimal text and looked up in "0|1|2|3|4". The pipes
            ' keep multi-digit text from matching, so only 0 through 4 are stored. For example, 5
            ' gives "5" and 12 gives "12", and neither is found; -1 gives "-1", which is also
            ' rejected.
            If "0|1|2|3|4".Contains(value.ToString) Then
                ' Reached only when the text of value occurs in "0|1|2|3|4". For 2, the text "2"
                ' is found, and the Short 2 itself, not its text, is written.
                SetField(Me(dtIVA_001.TipoSoggIncColumn), value, dtIVA_001.TipoSoggIncColumn.ColumnName)
            Else
                ' As with SessoInc, no exception is raised. The previous value stays, and only the
                ' message box reports the rejection.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc della tabella IVA_001", value.ToString))
            End If
        End Set
    End Property
    ''' <summary>
    ''' CodComResInc and ComResInc are separate columns, and setting one does not change the other.
    ''' </summary>
    Public Property CodComResInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.CodComResIncColumn), dtIVA_001.CodComResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.CodComResIncColumn), value, dtIVA_001.CodComResIncColumn.ColumnName)
        End Set
    End Property
    ''' <summary>
    ''' The residence group continues further on with ProResInc, IndResInc, CapResInc and
    ''' TelefonoInc, all in the same unchecked pattern.
    ''' </summary>
    Public Property ComResInc() As String
        Get
            Return GetFieldString(Me(dtIVA_001.ComResIncColumn), dtIVA_001.ComResIncColumn.ColumnName)
        End Get
        Set(ByVal value As String)
            SetField(Me(dtIVA_001.ComResIncColumn), value, dtIVA_001.ComResIncColumn.ColumnName)
        End Set
    End Property
End Class
#End Region 
End Class
