' Typed per-column accessors for a row of the 760_088 table. Each property reads its column
' through the DataRowBase helpers GetFieldString or GetFieldShort and writes through SetField.
' Each helper call gets the cell's current value, taken with the row indexer Me(column), plus the
' column's name, and both come from the column objects that dt760_088 exposes. The only shared
' state is the row itself. Most setters store whatever they are given. The two PresTardiva setters
' first check the value against a fixed code list, and on a mismatch they show a message box and
' leave the cell unchanged.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase

#Region "Proprieta'"
        ''' <summary>
        ''' The six String properties from here to Art13Bis share one shape. The getter hands the
        ''' raw cell value to GetFieldString for conversion. The setter stores any string, empty
        ''' ones included, with no check of its own.
        ''' </summary>
        Public Property ChkLstI_ContrPosNo() As String
            Get
                ' Me(column) is DataRow.Item(DataColumn), which raises an error if the column
                ' belongs to a different table. The column object must therefore be the one from
                ' this row's own table, not from a copy.
                Return Me.GetFieldString(Me(dt760_088.ChkLstI_ContrPosNoColumn), dt760_088.ChkLstI_ContrPosNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the current cell value first, then the new value, then the
                ' column name. Any comparison or conversion happens inside the helper, not here.
                Me.SetField(Me(dt760_088.ChkLstI_ContrPosNoColumn), value, dt760_088.ChkLstI_ContrPosNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same read and write path as ChkLstI_ContrPosNo, on its own column.
        ''' </summary>
        Public Property ChkLstI_VistoConYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLstI_VistoConYesColumn), dt760_088.ChkLstI_VistoConYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLstI_VistoConYesColumn), value, dt760_088.ChkLstI_VistoConYesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Independent of ChkLstI_VistoConYes. Nothing here stops both columns from holding values
        ''' at the same time.
        ''' </summary>
        Public Property ChkLstI_VistoConNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLstI_VistoConNoColumn), dt760_088.ChkLstI_VistoConNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLstI_VistoConNoColumn), value, dt760_088.ChkLstI_VistoConNoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, so any text is stored as it is. No date parsing or format check happens
        ''' on either the read or the write path.
        ''' </summary>
        Public Property DatChkLst_Irap() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.DatChkLst_IrapColumn), dt760_088.DatChkLst_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.DatChkLst_IrapColumn), value, dt760_088.DatChkLst_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same unchecked string path as the properties above.
        ''' </summary>
        Public Property FromPCH4() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.FromPCH4Column), dt760_088.FromPCH4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.FromPCH4Column), value, dt760_088.FromPCH4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses the same unchecked string path. The row does nothing beyond storing the text.
        ''' </summary>
        Public Property Art13Bis() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.Art13BisColumn), dt760_088.Art13BisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.Art13BisColumn), value, dt760_088.Art13BisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 code read through GetFieldShort. The setter, unlike the string ones, validates
        ''' before writing.
        ''' </summary>
        Public Property PresTardiva() As Int16
            Get
                ' The getter does no range check. A value that got into the cell other than
                ' through this setter, for example through loaded data, is returned as it is.
                Return Me.GetFieldShort(Me(dt760_088.PresTardivaColumn), dt760_088.PresTardivaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is a substring test on the text "0|1|2", not a lookup in a list. It accepts
                ' exactly 0, 1 and 2 because the text of an Int16 never contains "|" and no other
                ' number's text occurs in the list: 12 fails, and -1 fails on bridator minus sign. If
                ' codes are added, any code whose text is part of a listed one also passes. For
                ' example, listing 21 would let 2 and 1 through as well.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' MsgBox is modal, so a rejected assignment waits for a user click even when
                    ' the row is being filled by batch code. The text names the column and the
                    ' table so the user can tell which field failed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PresTardiva della tabella 760_088", value.ToString))

                    ' The rejected value is dropped without an exception. The column keeps bridator
                    ' previous value, so a caller can only detect the rejection by reading the
                    ' property back.
                    Exit Property
                End If

                ' Reached only for 0, 1 or 2. The rejected path has already left the property.
                Me.SetField(Me(dt760_088.PresTardivaColumn), value, dt760_088.PresTardivaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Repeats PresTardiva's check on its own column. The code list is a literal in each
        ''' setter, so changing the allowed codes means editing both setters by hand.
        ''' </summary>
        Public Property PresTardiva_Irap() As Int16
            Get
                Return Me.GetFieldShort(Me(dt760_088.PresTardiva_IrapColumn), dt760_088.PresTardiva_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Trace for the value 2: "2" occurs in "0|1|2", so the test is false and SetField
                ' runs. For 3, "3" does not occur, so the message box shows and the cell stays
                ' unchanged.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' Differs from the PresTardiva message only in the column name it shows.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna PresTardiva_Irap della tabella 760_088", value.ToString))

                    ' The rejected value is lost without an exception, exactly as in PresTardiva.
                    Exit Property
                End If

                ' Stores the validated code. Only 0, 1 or 2 get here.
                Me.SetField(Me(dt760_088.PresTardiva_IrapColumn), value, dt760_088.PresTardiva_IrapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifici no
        ''' </summary>
        Public Property StatoMessaggiCNM() As Int16
            Get
                ' The StatoMessaggi properties each hold an Int16 state for one kind of message.
                ' Their setters have no list check, so any Int16, negatives included, goes
                ' straight to SetField.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiCNMColumn), dt760_088.StatoMessaggiCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Unlike PresTardiva, an out-of-range state produces no message box and is not
                ' rejected.
                Me.SetField(Me(dt760_088.StatoMessaggiCNMColumn), value, dt760_088.StatoMessaggiCNMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifici yes
        ''' </summary>
        Public Property StatoMessaggiAC() As Int16
            Get
                ' Same read path as StatoMessaggiCNM, on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiACColumn), dt760_088.StatoMessaggiACColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiACColumn), value, dt760_088.StatoMessaggiACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi sentenze di condanna - yes
        ''' </summary>
        Public Property StatoMessaggiACC() As Int16
            Get
                ' Reads its own column through GetFieldShort.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiACCColumn), dt760_088.StatoMessaggiACCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiACCColumn), value, dt760_088.StatoMessaggiACCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stato messaggio Anagrafica
        ''' </summary>
        Public Property StatoMessaggiANA() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiANAColumn), dt760_088.StatoMessaggiANAColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiANAColumn), value, dt760_088.StatoMessaggiANAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi ricorsi -Yes Fiscale non e' detto sia quello di Equitalia
        ''' </summary>
        Public Property StatoMessaggiCE() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiCEColumn), dt760_088.StatoMessaggiCEColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiCEColumn), value, dt760_088.StatoMessaggiCEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifici no
        ''' </summary>
        Public Property StatoMessaggiCOMP() As Int16
            Get
                ' Shares its summary text with CNM, DI and IMP, so only the column tells these
                ' four properties apart.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiCOMPColumn), dt760_088.StatoMessaggiCOMPColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiCOMPColumn), value, dt760_088.StatoMessaggiCOMPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifici no
        ''' </summary>
        Public Property StatoMessaggiDI() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiDIColumn), dt760_088.StatoMessaggiDIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiDIColumn), value, dt760_088.StatoMessaggiDIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifici yes
        ''' </summary>
        Public Property StatoMessaggiDIRCAM() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiDIRCAMColumn), dt760_088.StatoMessaggiDIRCAMColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiDIRCAMColumn), value, dt760_088.StatoMessaggiDIRCAMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fideiussione -  No
        ''' </summary>
        Public Property StatoMessaggiFC() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiFCColumn), dt760_088.StatoMessaggiFCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiFCColumn), value, dt760_088.StatoMessaggiFCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggio Garante -Yes
        ''' </summary>
        Public Property StatoMessaggiGC() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiGCColumn), dt760_088.StatoMessaggiGCColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiGCColumn), value, dt760_088.StatoMessaggiGCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' notifiche enti esterni yes
        ''' </summary>
        Public Property StatoMessaggiGN() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiGNColumn), dt760_088.StatoMessaggiGNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiGNColumn), value, dt760_088.StatoMessaggiGNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' messaggio Inps-  yes No
        ''' </summary>
        Public Property StatoMessaggiIC() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiICColumn), dt760_088.StatoMessaggiICColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiICColumn), value, dt760_088.StatoMessaggiICColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi Istanza di intervento -  Yes No 
        ''' </summary>
        Public Property StatoMessaggiIE() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiIEColumn), dt760_088.StatoMessaggiIEColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiIEColumn), value, dt760_088.StatoMessaggiIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggio Istanza Sicurezza
        ''' </summary>
        Public Property StatoMessaggiIK() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiIKColumn), dt760_088.StatoMessaggiIKColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiIKColumn), value, dt760_088.StatoMessaggiIKColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifici no
        ''' </summary>
        Public Property StatoMessaggiIMP() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiIMPColumn), dt760_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiIMPColumn), value, dt760_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche sepcifici Denuncia infortunio  no sanzioni/multe - yes ricorsi
        ''' </summary>
        Public Property StatoMessaggiNI() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiNIColumn), dt760_088.StatoMessaggiNIColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiNIColumn), value, dt760_088.StatoMessaggiNIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' messaggi Operai - no /sempre
        ''' </summary>
        Public Property StatoMessaggiOP() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiOPColumn), dt760_088.StatoMessaggiOPColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiOPColumn), value, dt760_088.StatoMessaggiOPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Messaggi anche specifichi no
        ''' </summary>
        Public Property StatoMessaggiPN() As Int16
            Get
                ' Same read path on its own column.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiPNColumn), dt760_088.StatoMessaggiPNColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiPNColumn), value, dt760_088.StatoMessaggiPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' messagggio perizia relazioni - yes-No specifico
        ''' </summary>
        Public Property StatoMessaggiRA() As Int16
            Get
                ' RA and RB have near-identical summaries but separate columns, so a value set on
                ' one never shows up on the other.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiRAColumn), dt760_088.StatoMessaggiRAColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Stored without validation.
                Me.SetField(Me(dt760_088.StatoMessaggiRAColumn), value, dt760_088.StatoMessaggiRAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' messagggio perizia relazioni - yes No specifico
        ''' </summary>
        Public Property StatoMessaggiRB() As Int16
            Get
                ' Last accessor of the row. It follows the same GetFieldShort read path as the
                ' other states.
                Return Me.GetFieldShort(Me(dt760_088.StatoMessaggiRBColumn), dt760_088.StatoMessaggiRBColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Like every StatoMessaggi setter, it passes the value on unchecked, so any range
                ' rule must be enforced elsewhere.
                Me.SetField(Me(dt760_088.StatoMessaggiRBColumn), value, dt760_088.StatoMessaggiRBColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
