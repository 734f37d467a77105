' A partial typed row class for table 760_088 that exposes each column as a property, with the
' column objects coming from dt760_088. Every getter passes the raw cell and the column name to
' GetFieldString or GetFieldShort, and every setter passes them to SetField, so conversion and
' null handling stay in the DataRowBase helpers. Only Infedele and Infedele_Irap check their
' input. When the check fails, they show a modal message and drop the write. The checklist columns
' come in Yes/No pairs, and nothing here keeps the two halves of a pair consistent.
Imports vb = Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Columns "

        ''' <summary>
        ''' This is the filed-return flag for the income tax. It is stored as text, and the setter
        ''' does not check bridator content, unlike the Infedele setters.
        ''' </summary>
        Public Property DicCompilata() As String
            Get
                ' The getter hands GetFieldString the cell value and the column name together, so
                ' turning the stored object into text happens in the base row class. Each String
                ' property below reads this way.
                Return GetFieldString(Me(dt760_088.DicCompilataColumn), dt760_088.DicCompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Any text is stored as given, including an empty string. SetField receives the
                ' same column-name pair the getter uses.
                SetField(Me(dt760_088.DicCompilataColumn), Value, dt760_088.DicCompilataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the regional-tax counterpart of DicCompilata. It has bridator own column, so the two
        ''' filings are flagged independently.
        ''' </summary>
        Public Property DicCompilata_Irap() As String
            Get
                ' The read path is the same as DicCompilata but aimed at DicCompilata_IrapColumn.
                ' Pointing it at the income column instead would make the two flags read the same
                ' cell.
                Return GetFieldString(Me(dt760_088.DicCompilata_IrapColumn), dt760_088.DicCompilata_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This writes the regional flag with no content check, just like the income flag's
                ' setter.
                SetField(Me(dt760_088.DicCompilata_IrapColumn), Value, dt760_088.DicCompilata_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' GetFieldShort returns the stored Short. The allowed codes in the trailing comment are
        ''' checked only by the setter, so a value that reached the column some other way is
        ''' returned unchecked.
        ''' </summary>
        Public Property Infedele() As Short '0|1|2|3
            Get
                Return GetFieldShort(Me(dt760_088.InfedeleColumn), dt760_088.InfedeleColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the number's text against "0|1|2|3". A Short's
                ' text is digits with an optional minus sign, so only 0, 1, 2 and 3 can match. For
                ' example, 2 gives "2" and passes, while 12, 4 and -1 give "12", "4" and "-1",
                ' which are not in the string and are rejected.
                If Not "0|1|2|3".Contains(Value.ToString()) Then
                    ' MsgBox opens a modal dialog showing the rejected value and the column, and
                    ' the setter does not continue until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele della tabella 760_088", Value.ToString()))
                    ' Leaving here skips SetField, so the row keeps bridator previous value. The caller
                    ' gets no exception or return value telling it the write was dropped.
                    Exit Property
                End If
                ' This line is reached only for 0 through 3, and the Short goes to SetField as a
                ' number, not as text.
                SetField(Me(dt760_088.InfedeleColumn), Value, dt760_088.InfedeleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the regional-tax copy of Infedele, with bridator own check and message text.
        ''' </summary>
        Public Property Infedele_Irap() As Short '0|1|2|3
            Get
                ' This reads the regional column. Values written to Infedele do not appear here.
                Return GetFieldShort(Me(dt760_088.Infedele_IrapColumn), dt760_088.Infedele_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The substring rule is the same as in Infedele, so only 0 to 3 pass. For example,
                ' 3 is accepted while 30 ("30") and 33 ("33") are not.
                If Not "0|1|2|3".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele_Irap della tabella 760_088", Value.ToString()))
                    ' Leaving here skips SetField, as in Infedele, so the previous regional value
                    ' stays and the caller is not told.
                    Exit Property
                End If
                ' This is reached only for 0 through 3 and writes the regional code only.
                SetField(Me(dt760_088.Infedele_IrapColumn), Value, dt760_088.Infedele_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A plain text column, read and written with no check or transformation.
        ''' </summary>
        Public Property CollegamentoStudi() As String
            Get
                Return GetFieldString(Me(dt760_088.CollegamentoStudiColumn), dt760_088.CollegamentoStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.CollegamentoStudiColumn), Value, dt760_088.CollegamentoStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The income-tax message status is a Short. No allowed set is enforced here, unlike
        ''' Infedele, so any value from -32768 to 32767 goes to SetField.
        ''' </summary>
        Public Property StatoMessaggiRedd() As Short
            Get
                Return GetFieldShort(Me(dt760_088.StatoMessaggiReddColumn), dt760_088.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_088.StatoMessaggiReddColumn), Value, dt760_088.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This regional status has its own column and the same absence of a range check, so
        ''' updating StatoMessaggiRedd leaves it untouched.
        ''' </summary>
        Public Property StatoMessaggiIrap() As Short
            Get
                Return GetFieldShort(Me(dt760_088.StatoMessaggiIrapColumn), dt760_088.StatoMessaggiIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_088.StatoMessaggiIrapColumn), Value, dt760_088.StatoMessaggiIrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Checklist answers are stored as Yes/No pairs, each half in its own String column. This
        ''' setter writes only the Yes column, so setting it does not clear ChkLst_LibriContNo;
        ''' keeping a pair coherent is up to the caller.
        ''' </summary>
        Public Property ChkLst_LibriContYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LibriContYesColumn), dt760_088.ChkLst_LibriContYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_LibriContYesColumn), Value, dt760_088.ChkLst_LibriContYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The No half of the LibriCont pair is independent of the Yes half, so both can hold text
        ''' at once.
        ''' </summary>
        Public Property ChkLst_LibriContNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LibriContNoColumn), dt760_088.ChkLst_LibriContNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_LibriContNoColumn), Value, dt760_088.ChkLst_LibriContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The LibroGior pair follows the same layout: the Yes column here, the No column below,
        ''' each written without reference to the other.
        ''' </summary>
        Public Property ChkLst_LibroGiorYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LibroGiorYesColumn), dt760_088.ChkLst_LibroGiorYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_LibroGiorYesColumn), Value, dt760_088.ChkLst_LibroGiorYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing this No column leaves ChkLst_LibroGiorYes unchanged.
        ''' </summary>
        Public Property ChkLst_LibroGiorNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LibroGiorNoColumn), dt760_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_LibroGiorNoColumn), Value, dt760_088.ChkLst_LibroGiorNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RegBeni pair starts here. Its accessors match the other pairs, and only the column
        ''' object differs.
        ''' </summary>
        Public Property ChkLst_RegBeniYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RegBeniYesColumn), dt760_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RegBeniYesColumn), Value, dt760_088.ChkLst_RegBeniYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of RegBeni, separate from ChkLst_RegBeniYes.
        ''' </summary>
        Public Property ChkLst_RegBeniNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RegBeniNoColumn), dt760_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RegBeniNoColumn), Value, dt760_088.ChkLst_RegBeniNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The LibroInve pair follows the same pattern, with free text and no check on what is
        ''' written.
        ''' </summary>
        Public Property ChkLst_LibroInveYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LibroInveYesColumn), dt760_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_LibroInveYesColumn), Value, dt760_088.ChkLst_LibroInveYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of LibroInve, and it does not change ChkLst_LibroInveYes.
        ''' </summary>
        Public Property ChkLst_LibroInveNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_LibroInveNoColumn), dt760_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_LibroInveNoColumn), Value, dt760_088.ChkLst_LibroInveNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ScritCont pair follows the same pattern. Changing a pair means editing both the Yes
        ''' and the No property, since each names its own column.
        ''' </summary>
        Public Property ChkLst_ScritContYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ScritContYesColumn), dt760_088.ChkLst_ScritContYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_ScritContYesColumn), Value, dt760_088.ChkLst_ScritContYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of ScritCont, stored independently.
        ''' </summary>
        Public Property ChkLst_ScritContNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_ScritContNoColumn), dt760_088.ChkLst_ScritContNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_ScritContNoColumn), Value, dt760_088.ChkLst_ScritContNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RegScritt pair follows the same pattern, with the Yes half here.
        ''' </summary>
        Public Property ChkLst_RegScrittYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RegScrittYesColumn), dt760_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RegScrittYesColumn), Value, dt760_088.ChkLst_RegScrittYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of RegScritt. Its setter touches only ChkLst_RegScrittNoColumn.
        ''' </summary>
        Public Property ChkLst_RegScrittNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RegScrittNoColumn), dt760_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RegScrittNoColumn), Value, dt760_088.ChkLst_RegScrittNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The DepBil pair follows the same pattern, with the Yes half here.
        ''' </summary>
        Public Property ChkLst_DepBilYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_DepBilYesColumn), dt760_088.ChkLst_DepBilYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_DepBilYesColumn), Value, dt760_088.ChkLst_DepBilYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of DepBil, independent of ChkLst_DepBilYes.
        ''' </summary>
        Public Property ChkLst_DepBilNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_DepBilNoColumn), dt760_088.ChkLst_DepBilNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_DepBilNoColumn), Value, dt760_088.ChkLst_DepBilNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The UtileRF pair follows the same pattern: one text column per answer and no validation.
        ''' </summary>
        Public Property ChkLst_UtileRFYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_UtileRFYesColumn), dt760_088.ChkLst_UtileRFYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_UtileRFYesColumn), Value, dt760_088.ChkLst_UtileRFYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of UtileRF, written without reading or clearing the Yes column.
        ''' </summary>
        Public Property ChkLst_UtileRFNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_UtileRFNoColumn), dt760_088.ChkLst_UtileRFNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_UtileRFNoColumn), Value, dt760_088.ChkLst_UtileRFNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RettFiscF pair starts here, with the F and G pairs stored in separate columns.
        ''' Writing to one pair leaves the other untouched.
        ''' </summary>
        Public Property ChkLst_RettFiscFYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RettFiscFYesColumn), dt760_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RettFiscFYesColumn), Value, dt760_088.ChkLst_RettFiscFYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of RettFiscF, stored independently of its Yes half.
        ''' </summary>
        Public Property ChkLst_RettFiscFNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RettFiscFNoColumn), dt760_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RettFiscFNoColumn), Value, dt760_088.ChkLst_RettFiscFNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The RettFiscG pair is the last checklist pair in this row and follows the same read and
        ''' write path as the others.
        ''' </summary>
        Public Property ChkLst_RettFiscGYes() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RettFiscGYesColumn), dt760_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RettFiscGYesColumn), Value, dt760_088.ChkLst_RettFiscGYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the No half of RettFiscG. Like every pair above, its getter and setter name only
        ''' their own column.
        ''' </summary>
        Public Property ChkLst_RettFiscGNo() As String
            Get
                Return GetFieldString(Me(dt760_088.ChkLst_RettFiscGNoColumn), dt760_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_088.ChkLst_RettFiscGNoColumn), Value, dt760_088.ChkLst_RettFiscGNoColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
