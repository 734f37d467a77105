' Typed accessors for the columns of table 760_040, as properties on a row class nested in the
' ds760_040 data set. Each getter reads the row's current cell through the row indexer, using the
' table's column object, and passes that value with the column name to a reader inherited from
' DataRowBase: GetFieldString, GetFieldShort or GetFieldlong. Each setter passes the new value and
' the column name to the inherited SetField. Coded Int16 columns first check the value against a
' pipe-separated list of allowed codes; a refused value only raises a message box and leaves the
' cell as it was. The two Int64 amount columns also have a read-only overload that forwards a
' bolNegative flag to the reader.
Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region "760_040Row"
    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Set/get relativi alle colonne della tabella"

        '********** MaggiorCredito ************
        Public Property MaggiorCredito() As Int64
            Get
                ' The parameterless getter always passes False as the third argument. Callers that
                ' need the flag set use the overload below, which reads the same column.
                Return Me.GetFieldlong(Me(Me.dt760_040.MaggiorCreditoColumn), Me.dt760_040.MaggiorCreditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' No range or sign check happens here, so any Int64 goes straight to SetField.
                Me.SetField(Me(Me.dt760_040.MaggiorCreditoColumn), value, Me.dt760_040.MaggiorCreditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloading by parameter lets callers write both MaggiorCredito and
        ''' MaggiorCredito(True). This overload has no setter, so writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property MaggiorCredito(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reads the same column and name as the parameterless getter; only the third
                ' argument differs, and it comes from the caller.
                Return Me.GetFieldlong(Me(Me.dt760_040.MaggiorCreditoColumn), Me.dt760_040.MaggiorCreditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '********** TipoAiuto ************
        Public Property TipoAiuto() As Int16
            Get
                ' Int16 columns are read through GetFieldShort, which takes no flag, unlike the
                ' Int64 amount columns.
                Return Me.GetFieldShort(Me(Me.dt760_040.TipoAiutoColumn), Me.dt760_040.TipoAiutoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Contains is a substring test on the decimal text of value. Each code is bounded
                ' by pipes and each digit of a listed code is itself listed, so the test acts as
                ' membership in 0 to 5. A negative value fails because the list has no minus sign.
                ' For example, 3 gives "3", which is found, so the write goes ahead; 7 gives "7",
                ' which is not found.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    ' MsgBox opens a modal dialog from the Visual Basic runtime, so this setter
                    ' returns only after the dialog is closed. The text names the refused value,
                    ' the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoAiuto della tabella 760_040", value.ToString))
                    ' Leaving here skips SetField, so the previous cell value stays. The caller
                    ' gets no exception and no return flag telling it the write was refused.
                    Exit Property
                End If
                ' Reached only for an allowed code; the Int16 is passed through unchanged.
                Me.SetField(Me(Me.dt760_040.TipoAiutoColumn), value, Me.dt760_040.TipoAiutoColumn.ColumnName)
            End Set
        End Property
        '********** CodAiuto ************
        Public Property CodAiuto() As String
            Get
                ' String columns go through GetFieldString, and this code does no conversion or
                ' trimming of its own.
                Return Me.GetFieldString(Me(Me.dt760_040.CodAiutoColumn), Me.dt760_040.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No length or format check is made; the string is passed to SetField unchanged.
                Me.SetField(Me(Me.dt760_040.CodAiutoColumn), value, Me.dt760_040.CodAiutoColumn.ColumnName)
            End Set
        End Property
        '********** CodRegBase ************
        Public Property CodRegBase() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.CodRegBaseColumn), Me.dt760_040.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.CodRegBaseColumn), value, Me.dt760_040.CodRegBaseColumn.ColumnName)
            End Set
        End Property
        '********** Quadro ************
        Public Property Quadro() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.QuadroColumn), Me.dt760_040.QuadroColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Same substring test as TipoAiuto, with a shorter list. Quadro accepts only 0 to
                ' 3, so Quadro = 4 shows the message and keeps the old value.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.QuadroColumn), value, Me.dt760_040.QuadroColumn.ColumnName)
            End Set
        End Property
        '********** TipoNorma ************
        Public Property TipoNorma() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.TipoNormaColumn), Me.dt760_040.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' TipoNorma uses the same 0 to 5 list as TipoAiuto, DimImpresa and Settore. Each
                ' list is a separate literal, so editing one leaves the others as they are.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.TipoNormaColumn), value, Me.dt760_040.TipoNormaColumn.ColumnName)
            End Set
        End Property
        '********** Anno ************
        Public Property Anno() As String
            Get
                ' Anno is held as text, so nothing here checks that it is numeric or of a set
                ' length.
                Return Me.GetFieldString(Me(Me.dt760_040.AnnoColumn), Me.dt760_040.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.AnnoColumn), value, Me.dt760_040.AnnoColumn.ColumnName)
            End Set
        End Property
        '********** Numero ************
        Public Property Numero() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.NumeroColumn), Me.dt760_040.NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.NumeroColumn), value, Me.dt760_040.NumeroColumn.ColumnName)
            End Set
        End Property
        '********** Articolo ************
        Public Property Articolo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.ArticoloColumn), Me.dt760_040.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.ArticoloColumn), value, Me.dt760_040.ArticoloColumn.ColumnName)
            End Set
        End Property
        '********** Estensione ************
        Public Property Estensione() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.EstensioneColumn), Me.dt760_040.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The allowed codes run from 0 to 31 with no gap. For example, 10 becomes "10",
                ' which sits between pipes in the list, so it passes; 32 becomes "32", which
                ' appears nowhere, so it is refused.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.EstensioneColumn), value, Me.dt760_040.EstensioneColumn.ColumnName)
            End Set
        End Property
        '********** Comma_Num ************
        Public Property Comma_Num() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.Comma_NumColumn), Me.dt760_040.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.Comma_NumColumn), value, Me.dt760_040.Comma_NumColumn.ColumnName)
            End Set
        End Property
        '********** Comma_Est ************
        Public Property Comma_Est() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.Comma_EstColumn), Me.dt760_040.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Same 0 to 31 list as Estensione, kept as a separate literal, so a change to one
                ' list does not reach the other.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.Comma_EstColumn), value, Me.dt760_040.Comma_EstColumn.ColumnName)
            End Set
        End Property
        '********** Comma_Let ************
        Public Property Comma_Let() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.Comma_LetColumn), Me.dt760_040.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.Comma_LetColumn), value, Me.dt760_040.Comma_LetColumn.ColumnName)
            End Set
        End Property
        '********** CodCar ************
        Public Property CodCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.CodCarColumn), Me.dt760_040.CodCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.CodCarColumn), value, Me.dt760_040.CodCarColumn.ColumnName)
            End Set
        End Property
        '********** CodForGiu ************
        Public Property CodForGiu() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.CodForGiuColumn), Me.dt760_040.CodForGiuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.CodForGiuColumn), value, Me.dt760_040.CodForGiuColumn.ColumnName)
            End Set
        End Property
        '********** DimImpresa ************
        Public Property DimImpresa() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.DimImpresaColumn), Me.dt760_040.DimImpresaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' DimImpresa uses the 0 to 5 list; 6 gives "6", which is absent, so the cell keeps
                ' its prior value.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DimImpresa della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.DimImpresaColumn), value, Me.dt760_040.DimImpresaColumn.ColumnName)
            End Set
        End Property
        '********** CodAtt ************
        Public Property CodAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.CodAttColumn), Me.dt760_040.CodAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.CodAttColumn), value, Me.dt760_040.CodAttColumn.ColumnName)
            End Set
        End Property
        '********** Settore ************
        Public Property Settore() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.SettoreColumn), Me.dt760_040.SettoreColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Settore also uses the 0 to 5 list and takes the same refusal path, a message box
                ' and then Exit Property.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.SettoreColumn), value, Me.dt760_040.SettoreColumn.ColumnName)
            End Set
        End Property
        '********** TipoSIEG ************
        Public Property TipoSIEG() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.TipoSIEGColumn), Me.dt760_040.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' TipoSIEG allows 0 to 13. For example, 14 gives "14", which does not occur in the
                ' text, so it is refused, while 13 passes.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_040", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_040.TipoSIEGColumn), value, Me.dt760_040.TipoSIEGColumn.ColumnName)
            End Set
        End Property
        '********** Importo ************
        Public Property Importo() As Int64
            Get
                ' Same pattern as MaggiorCredito: the parameterless getter fixes the flag to
                ' False, and the overload below lets the caller choose it.
                Return Me.GetFieldlong(Me(Me.dt760_040.ImportoColumn), Me.dt760_040.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_040.ImportoColumn), value, Me.dt760_040.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of Importo that forwards bolNegative. It has no setter of bridator own.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reads ImportoColumn, the same cell as the parameterless getter, so both views
                ' come from one stored value.
                Return Me.GetFieldlong(Me(Me.dt760_040.ImportoColumn), Me.dt760_040.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        '********** NumModIS201 ************
        Public Property NumModIS201() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumModIS201Column), Me.dt760_040.NumModIS201Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Although NumModIS201 is Int16, its setter has no list check, unlike the coded
                ' columns, so any Int16, including negatives, is written.
                Me.SetField(Me(Me.dt760_040.NumModIS201Column), value, Me.dt760_040.NumModIS201Column.ColumnName)
            End Set
        End Property
        '********** DataIni ************
        Public Property DataIni() As String
            Get
                ' The date is stored as text. This setter checks neither bridator format nor bridator order
                ' against DataFin.
                Return Me.GetFieldString(Me(Me.dt760_040.DataIniColumn), Me.dt760_040.DataIniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.DataIniColumn), value, Me.dt760_040.DataIniColumn.ColumnName)
            End Set
        End Property
        '********** DataFin ************
        Public Property DataFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.DataFinColumn), Me.dt760_040.DataFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' DataFin is written as plain text through SetField, just as DataIni is.
                Me.SetField(Me(Me.dt760_040.DataFinColumn), value, Me.dt760_040.DataFinColumn.ColumnName)
            End Set
        End Property
        '********** CodRegProg ************
        Public Property CodRegProg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.CodRegProgColumn), Me.dt760_040.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' CodRegProg, like CodRegBase, is a free string with no check before SetField.
                Me.SetField(Me(Me.dt760_040.CodRegProgColumn), value, Me.dt760_040.CodRegProgColumn.ColumnName)
            End Set
        End Property
        '********** CodCom ************
        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_040.CodComColumn), Me.dt760_040.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_040.CodComColumn), value, Me.dt760_040.CodComColumn.ColumnName)
            End Set
        End Property
        '********** TipologiaCosti ************
        Public Property TipologiaCosti() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.TipologiaCostiColumn), Me.dt760_040.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This list jumps from 20 to 31. For example, 25 gives "25"; the single digits "2"
                ' and "5" are listed, but "25" as a whole is not, so the substring test still
                ' refuses it, while 31 is accepted.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_040", value.ToString))
                    Exit Property
                End If
                ' Runs only after the list check passes, and it writes just this one column of the
                ' row.
                Me.SetField(Me(Me.dt760_040.TipologiaCostiColumn), value, Me.dt760_040.TipologiaCostiColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
