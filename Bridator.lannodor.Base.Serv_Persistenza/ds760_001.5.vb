' Adds typed accessors to the row class of the ds760_001 dataset, so callers read and write each
' column of table 760_001 as an Int16 or String property instead of indexing the row. Every getter
' takes the DataColumn from the row's dt760_001 table, reads the cell through it, and passes the
' cell and the column name to GetFieldShort or GetFieldString. Every setter hands the value, the
' cell and the name to SetField. Four Int16 columns (TipoDich, TipoDich_CNM, Stato and
' TipoDich_IRAP) check the value against a fixed list before writing and report a rejected value
' in a message box. The remaining properties write whatever they are given.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_001
    Inherits DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_001Row
        Inherits DataRowBase

        'Selezione_ViaE
        Public Property TipoDich() As Int16
            Get
                ' The cell and the column name both go to GetFieldShort, which turns the stored
                ' value into an Int16. The name is read from the column object at run time, so a
                ' rename in the table class reaches this call with no edit here.
                Return GetFieldShort(Me(Me.dt760_001.TipoDichColumn), Me.dt760_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the formatted value, not a split of the list.
                ' It accepts exactly 0 to 5 because no two digits sit next to each other in the
                ' string: 10 gives "10", which is not found, and -1 gives "-1", which is not
                ' found. If a multi-digit entry is ever added, bridator pieces pass too. For example,
                ' with "0|1|2|3|4|5|12", the value 12 and also 2 would match, and with "10", the
                ' value 0 and 1 would match inside it.
                If "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' Reached only for 0 to 5, and the Int16 is handed to SetField unchanged,
                    ' together with the cell and the column name.
                    SetField(Me(Me.dt760_001.TipoDichColumn), Value, Me.dt760_001.TipoDichColumn.ColumnName)
                Else
                    ' A rejected value is not written, so the cell keeps its previous content. No
                    ' exception is raised, and the caller carries on as if the assignment had
                    ' worked. Code that assigns many values in a row will stop on one modal box
                    ' for each bad value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        'Selezione_ViaE
        Public Property TipoDich_CNM() As Int16
            Get
                ' Same read path as TipoDich but against TipoDich_CNMColumn. The getter does no
                ' range check, so a value outside 0 to 5 that was stored by other means comes back
                ' as it is.
                Return GetFieldShort(Me(Me.dt760_001.TipoDich_CNMColumn), Me.dt760_001.TipoDich_CNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring rule and list as TipoDich. The two lists must be kept in step by
                ' hand, since each setter holds bridator own copy.
                If "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' Written only when the substring test passes, that is, for 0 to 5.
                    SetField(Me(Me.dt760_001.TipoDich_CNMColumn), Value, Me.dt760_001.TipoDich_CNMColumn.ColumnName)
                Else
                    ' The message text names TipoDich_CNM and table 760_001 literally, so copying
                    ' this block for another column means changing the text as well.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich_CNM della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        'Selezione_ViaE
        Public Property Stato() As Int16
            Get
                ' Stato is read as a plain Int16 with no check; only its setter enforces the list.
                Return GetFieldShort(Me(Me.dt760_001.StatoColumn), Me.dt760_001.StatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This list has no 0 and no 5, so the accepted values are 1 to 4: 0 formats as "0"
                ' and 5 as "5", and the string contains neither. It holds only single digits, so
                ' 12 ("12") and -3 ("-3") are not found either and are rejected.
                If "1|2|3|4".Contains(Value.ToString) Then
                    SetField(Me(Me.dt760_001.StatoColumn), Value, Me.dt760_001.StatoColumn.ColumnName)
                Else
                    ' Same handling as the other checked columns: the message is shown and the
                    ' field is left as it was.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Stato della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property
        'Selezione_ViaE
        Public Property TipoDich_IRAP() As Int16
            Get
                ' No check on read; the setter below uses the same 0 to 5 list as TipoDich.
                Return GetFieldShort(Me(Me.dt760_001.TipoDich_IRAPColumn), Me.dt760_001.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Third copy of the 0 to 5 list, so a change to the allowed codes has to be made
                ' in TipoDich, TipoDich_CNM and here.
                If "0|1|2|3|4|5".Contains(Value.ToString) Then
                    SetField(Me(Me.dt760_001.TipoDich_IRAPColumn), Value, Me.dt760_001.TipoDich_IRAPColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich_IRAP della tabella 760_001", Value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' String properties from here on have no validation. Any text, including Nothing, goes
        ''' straight to SetField, and this file applies no length or format rule.
        ''' </summary>
        Public Property KEYCAF_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.KEYCAF_IRAPColumn), Me.dt760_001.KEYCAF_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.KEYCAF_IRAPColumn), Value, Me.dt760_001.KEYCAF_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property PrgForn_IRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.PrgForn_IRAPColumn), Me.dt760_001.PrgForn_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.PrgForn_IRAPColumn), Value, Me.dt760_001.PrgForn_IRAPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This and the other unchecked Int16 properties down to StatoTelDichCNM accept any value
        ''' in the Int16 range. Unlike the four checked columns they never show a message, so an
        ''' out-of-place code is stored silently.
        ''' </summary>
        Public Property PrgTipoDichRed() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.PrgTipoDichRedColumn), Me.dt760_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.PrgTipoDichRedColumn), Value, Me.dt760_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        Public Property ReddIrap() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.ReddIrapColumn), Me.dt760_001.ReddIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.ReddIrapColumn), Value, Me.dt760_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichIrap() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.PrgTipoDichIrapColumn), Me.dt760_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.PrgTipoDichIrapColumn), Value, Me.dt760_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Written without a list check, even though it is an Int16 code like the checked columns
        ''' above.
        ''' </summary>
        Public Property TipoDichSemp770() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.TipoDichSemp770Column), Me.dt760_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.TipoDichSemp770Column), Value, Me.dt760_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        Public Property CorrIntParz770() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CorrIntParz770Column), Me.dt760_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.CorrIntParz770Column), Value, Me.dt760_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IniPer and FinPer are held as strings, so nothing here checks that they form a valid
        ''' period or that the start comes before the end; any such rule is up to the caller.
        ''' </summary>
        Public Property IniPer() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.IniPerColumn), Me.dt760_001.IniPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.IniPerColumn), Value, Me.dt760_001.IniPerColumn.ColumnName)
            End Set
        End Property

        Public Property FinPer() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.FinPerColumn), Me.dt760_001.FinPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.FinPerColumn), Value, Me.dt760_001.FinPerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Simulazione is a String, not a Boolean, and whatever text the caller supplies is stored
        ''' as it is.
        ''' </summary>
        Public Property Simulazione() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.SimulazioneColumn), Me.dt760_001.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.SimulazioneColumn), Value, Me.dt760_001.SimulazioneColumn.ColumnName)
            End Set
        End Property

        Public Property PrgTipoDichCNM() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.PrgTipoDichCNMColumn), Me.dt760_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.PrgTipoDichCNMColumn), Value, Me.dt760_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The three StatoTelDich columns are separate Int16 fields with no check linking them to
        ''' Stato or to each other.
        ''' </summary>
        Public Property StatoTelDich() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.StatoTelDichColumn), Me.dt760_001.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.StatoTelDichColumn), Value, Me.dt760_001.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDichIrap() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.StatoTelDichIrapColumn), Me.dt760_001.StatoTelDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.StatoTelDichIrapColumn), Value, Me.dt760_001.StatoTelDichIrapColumn.ColumnName)
            End Set
        End Property

        Public Property StatoTelDichCNM() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_001.StatoTelDichCNMColumn), Me.dt760_001.StatoTelDichCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(Me.dt760_001.StatoTelDichCNMColumn), Value, Me.dt760_001.StatoTelDichCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFis and ParIva are stored as plain text, with no checksum, length or character test
        ''' in this file.
        ''' </summary>
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodFisColumn), Me.dt760_001.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.CodFisColumn), Value, Me.dt760_001.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ParIvaColumn), Me.dt760_001.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.ParIvaColumn), Value, Me.dt760_001.ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Dates such as DatAppBil and DatTermine are strings, so their format is whatever the
        ''' caller writes, and comparing them as dates needs parsing first.
        ''' </summary>
        Public Property DatAppBil() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.DatAppBilColumn), Me.dt760_001.DatAppBilColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.DatAppBilColumn), Value, Me.dt760_001.DatAppBilColumn.ColumnName)
            End Set
        End Property

        Public Property DatTermine() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.DatTermineColumn), Me.dt760_001.DatTermineColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.DatTermineColumn), Value, Me.dt760_001.DatTermineColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TelefonoS, Fax and EMail are free text passed to SetField with no format check.
        ''' </summary>
        Public Property TelefonoS() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.TelefonoSColumn), Me.dt760_001.TelefonoSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.TelefonoSColumn), Value, Me.dt760_001.TelefonoSColumn.ColumnName)
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.FaxColumn), Me.dt760_001.FaxColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.FaxColumn), Value, Me.dt760_001.FaxColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Denom1 and Denom2 are two independent columns; nothing here joins a name across them or
        ''' splits it between them.
        ''' </summary>
        Public Property Denom1() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.Denom1Column), Me.dt760_001.Denom1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.Denom1Column), Value, Me.dt760_001.Denom1Column.ColumnName)
            End Set
        End Property

        Public Property Denom2() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.Denom2Column), Me.dt760_001.Denom2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.Denom2Column), Value, Me.dt760_001.Denom2Column.ColumnName)
            End Set
        End Property

        Public Property EMail() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.EMailColumn), Me.dt760_001.EMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.EMailColumn), Value, Me.dt760_001.EMailColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComLeg and ComLeg are written separately, so setting one does not update the other,
        ''' and keeping the code and the name consistent is up to the caller.
        ''' </summary>
        Public Property CodComLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CodComLegColumn), Me.dt760_001.CodComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.CodComLegColumn), Value, Me.dt760_001.CodComLegColumn.ColumnName)
            End Set
        End Property

        Public Property ComLeg() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ComLegColumn), Me.dt760_001.ComLegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_001.ComLegColumn), Value, Me.dt760_001.ComLegColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
