' Exposes each column of the 760_088 table as a typed property of its row class, so callers read
' and write cells by name instead of by column lookup. Every getter passes the cell's current
' value, read through the DataRow indexer, together with the column's name to GetFieldString or
' GetFieldShort inherited from DataRowBase. Every setter passes the current value, the new value
' and the column name to SetField. Several Short columns feed combo boxes. Their setters first
' check the value against a bar-separated list of allowed digits. On a miss they show a modal
' message box and skip the write, without raising an error.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_088
    Inherits DataSetBase

    Partial Public Class _760_088Row
        Inherits DataRowBase


        ''' <summary>
        ''' Every property in the row follows this shape. The column object comes from dt760_088,
        ''' and its ColumnName goes along as a separate argument, so a column renamed in the table
        ''' changes what the helpers receive here too.
        ''' </summary>
        Public Property TipoStampa() As String
            Get
                ' Me(column) is the DataRow indexer keyed by column object. It returns the stored
                ' Object, which may be DBNull, and GetFieldString turns it into the String result.
                Return Me.GetFieldString(Me(dt760_088.TipoStampaColumn), dt760_088.TipoStampaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value currently in the cell is read first and passed ahead of the new one.
                ' String setters like this one have no list check, so any text reaches SetField.
                Me.SetField(Me(dt760_088.TipoStampaColumn), Value, dt760_088.TipoStampaColumn.ColumnName)
            End Set
        End Property

        Public Property DisplaySt() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.DisplayStColumn), dt760_088.DisplayStColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.DisplayStColumn), Value, dt760_088.DisplayStColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.PronStaColumn), dt760_088.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.PronStaColumn), Value, dt760_088.PronStaColumn.ColumnName)
            End Set
        End Property

        Public Property CompRedditi() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.CompRedditiColumn), dt760_088.CompRedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.CompRedditiColumn), Value, dt760_088.CompRedditiColumn.ColumnName)
            End Set
        End Property

        Public Property CompVO() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.CompVOColumn), dt760_088.CompVOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.CompVOColumn), Value, dt760_088.CompVOColumn.ColumnName)
            End Set
        End Property

        Public Property ISA() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ISAColumn), dt760_088.ISAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ISAColumn), Value, dt760_088.ISAColumn.ColumnName)
            End Set
        End Property

        Public Property CompTrust() As Short
            Get
                ' Short columns use GetFieldShort instead of GetFieldString. The getter applies no
                ' list check, so it returns whatever the cell holds, even a value the setter would
                ' refuse.
                Return Me.GetFieldShort(Me(dt760_088.CompTrustColumn), dt760_088.CompTrustColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search on the value's text, which never contains a bar,
                ' so only single listed digits can match: 0 to 3 pass, while 4, 12 or -1 do not. A
                ' two-digit option would also let bridator own digits through; for example, "0|1|12"
                ' would accept 2.
                If "0|1|2|3".Contains(Value.ToString) = False Then
                    ' After the box is dismissed, the setter simply ends. The cell keeps its
                    ' previous content and nothing is thrown, so code that assigns without a user
                    ' present cannot tell the write was dropped except by reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CompTrust della tabella 760_088", Value.ToString))
                Else
                    ' Reached only for 0 to 3, and from here the flow matches the unchecked
                    ' setters.
                    Me.SetField(Me(dt760_088.CompTrustColumn), Value, dt760_088.CompTrustColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property RettPrimaPres() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.RettPrimaPresColumn), dt760_088.RettPrimaPresColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.RettPrimaPresColumn), Value, dt760_088.RettPrimaPresColumn.ColumnName)
            End Set
        End Property

        Public Property RettPrimaPresIRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.RettPrimaPresIRAPColumn), dt760_088.RettPrimaPresIRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.RettPrimaPresIRAPColumn), Value, dt760_088.RettPrimaPresIRAPColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriCont() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.IntErroriContColumn), dt760_088.IntErroriContColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.IntErroriContColumn), Value, dt760_088.IntErroriContColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriContIRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.IntErroriContIRAPColumn), dt760_088.IntErroriContIRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.IntErroriContIRAPColumn), Value, dt760_088.IntErroriContIRAPColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriContCNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.IntErroriContCNMColumn), dt760_088.IntErroriContCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.IntErroriContCNMColumn), Value, dt760_088.IntErroriContCNMColumn.ColumnName)
            End Set
        End Property

        Public Property BarISARH() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.BarISARHColumn), dt760_088.BarISARHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.BarISARHColumn), Value, dt760_088.BarISARHColumn.ColumnName)
            End Set
        End Property

        Public Property NoStudiFComp() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.NoStudiFCompColumn), dt760_088.NoStudiFCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.NoStudiFCompColumn), Value, dt760_088.NoStudiFCompColumn.ColumnName)
            End Set
        End Property

        Public Property NoStudiGComp() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.NoStudiGCompColumn), dt760_088.NoStudiGCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.NoStudiGCompColumn), Value, dt760_088.NoStudiGCompColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSocCons() As Short
            Get
                ' TipoSocCons is read the same way as CompTrust. Its allowed list differs only in
                ' the setter.
                Return Me.GetFieldShort(Me(dt760_088.TipoSocConsColumn), dt760_088.TipoSocConsColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Short.ToString yields digits with an optional leading minus and never a bar.
                ' Against "0|1|2" the match therefore succeeds only for 0, 1 and 2. Assigning 3
                ' produces "3", which is absent from the list, so the box below appears and the
                ' cell is left alone.
                If "0|1|2".Contains(Value.ToString) = False Then
                    ' The message embeds the rejected value and names the column and table. For
                    ' example, 7 yields "Il valore 7 non e' un valore ammesso..." for TipoSocCons.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSocCons della tabella 760_088", Value.ToString))
                Else
                    ' Only a listed value arrives here, so the stored TipoSocCons stays within 0
                    ' to 2 as far as this setter is concerned.
                    Me.SetField(Me(dt760_088.TipoSocConsColumn), Value, dt760_088.TipoSocConsColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ConsolNaz() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ConsolNazColumn), dt760_088.ConsolNazColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ConsolNazColumn), Value, dt760_088.ConsolNazColumn.ColumnName)
            End Set
        End Property

        Public Property ConsolMond() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ConsolMondColumn), dt760_088.ConsolMondColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.ConsolMondColumn), Value, dt760_088.ConsolMondColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSocTrasp() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.TipoSocTraspColumn), dt760_088.TipoSocTraspColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With only 0 and 1 listed, the check acts as a flag guard. True converted with
                ' CShort becomes -1, whose text "-1" is not in "0|1", so assigning a converted
                ' Boolean True is refused, while 1 is accepted.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSocTrasp della tabella 760_088", Value.ToString))
                Else
                    Me.SetField(Me(dt760_088.TipoSocTraspColumn), Value, dt760_088.TipoSocTraspColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Messaggi is a Short like the combo columns, but its setter has no list check, so any
        ''' Short from -32768 to 32767 is passed to SetField.
        ''' </summary>
        Public Property Messaggi() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.MessaggiColumn), dt760_088.MessaggiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Written directly. A value that is later fed to a combo is not limited here.
                Me.SetField(Me(dt760_088.MessaggiColumn), Value, dt760_088.MessaggiColumn.ColumnName)
            End Set
        End Property

        Public Property EseguiMes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.EseguiMesColumn), dt760_088.EseguiMesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.EseguiMesColumn), Value, dt760_088.EseguiMesColumn.ColumnName)
            End Set
        End Property

        Public Property GestF24() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.GestF24Column), dt760_088.GestF24Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' GestF24 uses the same two-value list as TipoSocTrasp. For example, assigning 2
                ' shows the message and keeps the old value, while 0 is stored.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella 760_088", Value.ToString))
                Else
                    Me.SetField(Me(dt760_088.GestF24Column), Value, dt760_088.GestF24Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The remaining string columns, BlackOut through Ricalcola760, follow the unchecked
        ''' pattern. An empty string or any other text is handed to SetField unchanged.
        ''' </summary>
        Public Property BlackOut() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.BlackOutColumn), dt760_088.BlackOutColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.BlackOutColumn), Value, dt760_088.BlackOutColumn.ColumnName)
            End Set
        End Property

        Public Property DaCalcolare() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.DaCalcolareColumn), dt760_088.DaCalcolareColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.DaCalcolareColumn), Value, dt760_088.DaCalcolareColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Ricalcola760 value is only read and written here. No conversion or check is applied
        ''' to the text in either direction.
        ''' </summary>
        Public Property Ricalcola760() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.Ricalcola760Column), dt760_088.Ricalcola760Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_088.Ricalcola760Column), Value, dt760_088.Ricalcola760Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forzatura, ForzaturaCNM and ForzaturaS_Irap each repeat the "0|1" literal in their own
        ''' setter. Widening the allowed set means editing every copy, and the getters stay
        ''' unaffected.
        ''' </summary>
        Public Property Forzatura() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.ForzaturaColumn), dt760_088.ForzaturaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Example: assigning 2 builds "2", which "0|1" lacks, so the message names
                ' Forzatura and the stored value does not change.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Forzatura della tabella 760_088", Value.ToString))
                Else
                    ' Only 0 or 1 gets past the check, matching the two entries listed.
                    Me.SetField(Me(dt760_088.ForzaturaColumn), Value, dt760_088.ForzaturaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ForzaturaCNM() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.ForzaturaCNMColumn), dt760_088.ForzaturaCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same two-value check as Forzatura. A refused value leaves ForzaturaCNM as it was
                ' and is reported through the box below.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ForzaturaCNM della tabella 760_088", Value.ToString))
                Else
                    Me.SetField(Me(dt760_088.ForzaturaCNMColumn), Value, dt760_088.ForzaturaCNMColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ForzaturaS_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_088.ForzaturaS_IrapColumn), dt760_088.ForzaturaS_IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Values outside 0 and 1, such as -1 or 10, give text that "0|1" does not contain,
                ' so they end at the message box.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ForzaturaS_Irap della tabella 760_088", Value.ToString))
                Else
                    ' Writing happens only on a match, keeping this column's stored values to the
                    ' listed options when set through this property.
                    Me.SetField(Me(dt760_088.ForzaturaS_IrapColumn), Value, dt760_088.ForzaturaS_IrapColumn.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
