Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760Prec
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_001 As _760_001DataTable

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrgForn_CNM" accessing the column in the table.
        '''</summary>
        Public Property PrgForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.PrgForn_CNMColumn), dt760_001.PrgForn_CNMColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.PrgForn_CNMColumn), value, dt760_001.PrgForn_CNMColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "ScaForn_CNM" accessing the column in the table.
        '''</summary>
        Public Property ScaForn_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ScaForn_CNMColumn), dt760_001.ScaForn_CNMColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.ScaForn_CNMColumn), value, dt760_001.ScaForn_CNMColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "TipoDich" accessing the column in the table.
        '''</summary>
        Public Property TipoDich() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoDichColumn), dt760_001.TipoDichColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_001.TipoDichColumn), value, dt760_001.TipoDichColumn.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "TipoDich_CNM" accessing the column in the table.
        '''</summary>
        Public Property TipoDich_CNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoDich_CNMColumn), dt760_001.TipoDich_CNMColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich_CNM della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_001.TipoDich_CNMColumn), value, dt760_001.TipoDich_CNMColumn.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "Stato" accessing the column in the table.
        '''</summary>
        Public Property Stato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoColumn), dt760_001.StatoColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not ("1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Stato della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_001.StatoColumn), value, dt760_001.StatoColumn.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "TipoDich_IRAP" accessing the column in the table.
        '''</summary>
        Public Property TipoDich_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoDich_IRAPColumn), dt760_001.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(value As Short)
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich_IRAP della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_001.TipoDich_IRAPColumn), value, dt760_001.TipoDich_IRAPColumn.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "KEYCAF_IRAP" accessing the column in the table.
        '''</summary>
        Public Property KEYCAF_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.KEYCAF_IRAPColumn), dt760_001.KEYCAF_IRAPColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.KEYCAF_IRAPColumn), value, dt760_001.KEYCAF_IRAPColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrgForn_IRAP" accessing the column in the table.
        '''</summary>
        Public Property PrgForn_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.PrgForn_IRAPColumn), dt760_001.PrgForn_IRAPColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.PrgForn_IRAPColumn), value, dt760_001.PrgForn_IRAPColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrgTipoDichRed" accessing the column in the table.
        '''</summary>
        Public Property PrgTipoDichRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.PrgTipoDichRedColumn), dt760_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.PrgTipoDichRedColumn), value, dt760_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "ReddIrap" accessing the column in the table.
        '''</summary>
        Public Property ReddIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.ReddIrapColumn), dt760_001.ReddIrapColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.ReddIrapColumn), value, dt760_001.ReddIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrgTipoDichIrap" accessing the column in the table.
        '''</summary>
        Public Property PrgTipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.PrgTipoDichIrapColumn), dt760_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.PrgTipoDichIrapColumn), value, dt760_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "TipoDichSemp770" accessing the column in the table.
        '''</summary>
        Public Property TipoDichSemp770() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoDichSemp770Column), dt760_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.TipoDichSemp770Column), value, dt760_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "CorrIntParz770" accessing the column in the table.
        '''</summary>
        Public Property CorrIntParz770() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CorrIntParz770Column), dt760_001.CorrIntParz770Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.CorrIntParz770Column), value, dt760_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "IniPer" accessing the column in the table.
        '''</summary>
        Public Property IniPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IniPerColumn), dt760_001.IniPerColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.IniPerColumn), value, dt760_001.IniPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "FinPer" accessing the column in the table.
        '''</summary>
        Public Property FinPer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.FinPerColumn), dt760_001.FinPerColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.FinPerColumn), value, dt760_001.FinPerColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "Simulazione" accessing the column in the table.
        '''</summary>
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SimulazioneColumn), dt760_001.SimulazioneColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.SimulazioneColumn), value, dt760_001.SimulazioneColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrgTipoDichCNM" accessing the column in the table.
        '''</summary>
        Public Property PrgTipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.PrgTipoDichCNMColumn), dt760_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.PrgTipoDichCNMColumn), value, dt760_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "StatoTelDich" accessing the column in the table.
        '''</summary>
        Public Property StatoTelDich() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoTelDichColumn), dt760_001.StatoTelDichColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.StatoTelDichColumn), value, dt760_001.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "StatoTelDichIrap" accessing the column in the table.
        '''</summary>
        Public Property StatoTelDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoTelDichIrapColumn), dt760_001.StatoTelDichIrapColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.StatoTelDichIrapColumn), value, dt760_001.StatoTelDichIrapColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "StatoTelDichCNM" accessing the column in the table.
        '''</summary>
        Public Property StatoTelDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.StatoTelDichCNMColumn), dt760_001.StatoTelDichCNMColumn.ColumnName)
            End Get
            Set(value As Short)
                Me.SetField(Me(Me.dt760_001.StatoTelDichCNMColumn), value, dt760_001.StatoTelDichCNMColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "CodFis" accessing the column in the table.
        '''</summary>
        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisColumn), dt760_001.CodFisColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.CodFisColumn), value, dt760_001.CodFisColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "ParIva" accessing the column in the table.
        '''</summary>
        Public Property ParIva() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ParIvaColumn), dt760_001.ParIvaColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.ParIvaColumn), value, dt760_001.ParIvaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "DatAppBil" accessing the column in the table.
        '''</summary>
        Public Property DatAppBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatAppBilColumn), dt760_001.DatAppBilColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.DatAppBilColumn), value, dt760_001.DatAppBilColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "DatTermine" accessing the column in the table.
        '''</summary>
        Public Property DatTermine() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatTermineColumn), dt760_001.DatTermineColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.DatTermineColumn), value, dt760_001.DatTermineColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrefS" accessing the column in the table.
        '''</summary>
        Public Property PrefS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.PrefSColumn), dt760_001.PrefSColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.PrefSColumn), value, dt760_001.PrefSColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "TelS" accessing the column in the table.
        '''</summary>
        Public Property TelS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TelSColumn), dt760_001.TelSColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.TelSColumn), value, dt760_001.TelSColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' Represents strongly named property of DataColumn "PrefFax" accessing the column in the table.
        '''</summary>
        Public Property PrefFax() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.PrefFaxColumn), dt760_001.PrefFaxColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_001.PrefFaxColumn), value, dt760_001.PrefFaxColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
